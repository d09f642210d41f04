/*
 * Floating, borderless, always-on-top readout of a scale weight. On load it creates or reuses a
 * ScaleService, subscribes to its success and failure callbacks, and for ScaleType 0 starts
 * reading from ScalePort. Each reading updates the shown weight and the background colour. With
 * Auto on, the first stable positive reading is sent through Messenger under the token
 * "MessengerWeight" and the form closes; a failure shows its message and closes the form.
 */
using GalaSoft.MvvmLight.Messaging;
using System;
using System.Windows.Forms;

namespace DORVOLIO.Winforms
{
    public partial class FormScale : win.Util.MoveWindow
    {
        public bool Auto { get; set; } = false;
        public string ScalePort { get; set; } = "com1";
        private ScaleService.ScaleResult GramWeight { get; set; }
        /// <summary>
        /// May be set by the caller before the form is shown; if it is still null, Load creates
        /// one.
        /// </summary>
        public ScaleService ScaleService { get; set; }
        public int ScaleType { get; set; }
        public FormScale()
        {
            this.InitializeComponent();
            this.CtrlAddHandler(labelValue);
            this.CtrlAddHandler(labelAuto);
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.FormScale_FormClosing);
        }

        private void FormScale_FormClosing(object sender, FormClosingEventArgs e)
        {
            // Only ScaleType 0 disposes the service on close, and it is also the only type for
            // which Load starts Worker.
            if(this.ScaleType == 0)
            {
                this.ScaleService.Dispose();
            }
        }

        private void labelClose_Click(object sender, EventArgs e)
        {
            this.Close();
        }

        private void FormScale_Load(object sender, EventArgs e)
        {
            if (this.ScaleService == null)
            {
                this.ScaleService = new ScaleService(this.ScaleType, this.ScaleService_OnScaleSuccessfulEvent, this.OnScaleFail);
            }
            else
            {   
                // Removing the handler before adding it keeps a reused service from calling this
                // form twice per reading.
                if(this.ScaleService.OnScaleSuccessfulEvent != null)
                {
                    this.ScaleService.OnScaleSuccessfulEvent -= this.ScaleService_OnScaleSuccessfulEvent;
                }
                this.ScaleService.OnScaleSuccessfulEvent += this.ScaleService_OnScaleSuccessfulEvent;
            }
            this.labelAuto.ForeColor = this.Auto ? System.Drawing.Color.Blue : System.Drawing.Color.LightGray;
            this.ScaleService.OnScaleFail += this.OnScaleFail;
            if(this.ScaleType == 0)
            {
                this.ScaleService.Worker(this.ScalePort);
            }
            this.TransFrom();
        }

        private void OnScaleFail(string message)
        {
            // The form is hidden while the message box is open and closed after the message box is
            // dismissed.
            this.Hide();
            MessageBox.Show(message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning);
            this.Close(); 
        }

        private void ScaleService_OnScaleSuccessfulEvent(ScaleService.ScaleResult gramWeight)
        {
            this.GramWeight = gramWeight;
            // A stable reading gives a plain title and a green background; any other status adds
            // the status to the title and turns the form pink.
            this.Text = gramWeight.Status == ScaleService.ScaleStatus.稳定 ? "Scale" : $"Scale:{gramWeight.Status}";
            this.labelValue.Text = $"{gramWeight.Weight} {gramWeight.Unit}";
            this.BackColor = gramWeight.Status == ScaleService.ScaleStatus.稳定 ? System.Drawing.Color.LightGreen : System.Drawing.Color.LightPink;
            if (this.Auto == true && gramWeight.Status == ScaleService.ScaleStatus.稳定 && gramWeight.Weight > 0)
            {
                // Switching Auto off before sending means that readings arriving before Close
                // takes effect do not send again.
                this.labelAuto_Click(null, null);
                Messenger.Default.Send(gramWeight.Weight, "MessengerWeight");
                this.Close(); 
            }
        }

        private void labelValue_Click(object sender, EventArgs e)
        {

        }

        private void labelAuto_Click(object sender, EventArgs e)
        {
            // The label colour follows the flag: blue when on, light gray when off.
            this.Auto = !this.Auto;
            this.labelAuto.ForeColor = this.Auto ? System.Drawing.Color.Blue : System.Drawing.Color.LightGray;
        }
    }


}
