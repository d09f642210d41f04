using System.Collections.Generic;
using System.Linq;
using System.Text;
using DORVOLIO;
using DORVOLIO.Winforms;
using GalaSoft.MvvmLight.Messaging;
using Xunit;

public class FormScaleTests
{
    [Fact]
    public void AStableWeightIsShownAndInAutoModeSentOnAndTheWindowCloses()
    {
        var scale = new ScaleService(1);
        var form = new FormScale { ScaleType = 1, ScaleService = scale };
        form.Show();
        var sent = new List<decimal>();
        var token = new object();
        Messenger.Default.Register<decimal>(token, "MessengerWeight", sent.Add);
        try
        {
            List<byte> Frame(byte status, string value) =>
                new byte[] { 1, 2, status, (byte)' ' }.Concat(Encoding.ASCII.GetBytes(value)).Concat(new byte[] { 0x00, 0x0D, 4 }).ToList();

            scale.CalcWeight(Frame(ScaleService.STA_不稳定, " 0.400KG"));
            Assert.Equal("Scale:不稳定", form.Text);
            Assert.Empty(sent);

            form.Auto = true;
            scale.CalcWeight(Frame(ScaleService.STA_稳定, " 1.250KG"));
            Assert.Equal(new[] { 1.25M }, sent);
            Assert.False(form.Auto);
            Assert.True(form.IsDisposed || !form.Visible);
        }
        finally
        {
            Messenger.Default.Unregister(token);
        }
    }
}
