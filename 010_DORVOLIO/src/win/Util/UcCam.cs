using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Windows.Forms;

namespace DORVOLIO.win.Util
{
    /// <summary>
    /// The camera view of the product photo form: it shows the camera's picture, or a picture it is given, and saves
    /// what it shows as FilePath\name.jpg. The camera itself (a DirectShow device through AForge) is not to be had
    /// here: Start shows an empty view until a picture is set.
    /// </summary>
    public class UcCam : UserControl
    {
        private readonly PictureBox picture = new PictureBox { Dock = DockStyle.Fill, SizeMode = PictureBoxSizeMode.Zoom, BackColor = Color.Black };

        public UcCam()
        {
            Controls.Add(picture);
        }

        /// <summary>The folder the pictures are saved in.</summary>
        public string FilePath { get; set; } = "";

        /// <summary>The name (a product's code) that Save uses when it is given none.</summary>
        public string FileName { get; set; } = "";

        /// <summary>Goes back to the live view.</summary>
        public void Start()
        {
            picture.Image = null;
        }

        /// <summary>Shows the picture in place of the live view.</summary>
        public void SetImage(Image image)
        {
            picture.Image = image;
        }

        /// <summary>Saves the picture shown as FilePath\name.jpg (FileName when name is empty); nothing when none is shown.</summary>
        public void Save(string name)
        {
            if (picture.Image == null) return;
            if (string.IsNullOrEmpty(name)) name = FileName;
            if (string.IsNullOrEmpty(name)) return;
            Directory.CreateDirectory(FilePath);
            picture.Image.Save(Path.Combine(FilePath, name + ".jpg"), ImageFormat.Jpeg);
        }
    }
}
