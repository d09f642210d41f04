using System.Collections.Generic;
using System.Linq;
using System.Text;
using DORVOLIO;
using Xunit;

public class ScaleTests
{
    [Fact]
    public void CalcWeightReadsTheNewestFrameOfTheBuffer()
    {
        ScaleService.ScaleResult raised = null;
        var scale = new ScaleService(onScaleSuccessfulEvent: r => raised = r);
        // SOH STX status sign value+unit BCC CR EOT, after some noise and an older frame.
        List<byte> Frame(byte status, string value) =>
            new byte[] { 1, 2, status, (byte)' ' }.Concat(Encoding.ASCII.GetBytes(value)).Concat(new byte[] { 0x00, 0x0D, 4 }).ToList();
        var bytes = new List<byte> { 6, 0x33 };
        bytes.AddRange(Frame(ScaleService.STA_不稳定, " 0.100KG"));
        bytes.AddRange(Frame(ScaleService.STA_稳定, " 1.250KG"));

        var result = scale.CalcWeight(bytes);

        Assert.Equal(ScaleService.ScaleStatus.稳定, result.Status);
        Assert.Equal(1.25m, result.Weight);
        Assert.Equal("KG", result.Unit);
        Assert.Same(result, raised);
        Assert.Null(scale.CalcWeight(bytes.Take(12).ToList()));
    }
}
