/*
 * Event data holding one flag, set when constructed, that tells whether a file was saved.
 */
using System;

namespace App.Services
{
    public class DownloadEventArgs : EventArgs
    {
        public bool FileSaved = false;

        public DownloadEventArgs(bool fileSaved)
        {
            FileSaved = fileSaved;
        }
    }
}
