using DORVOLIO.i18n;
using Xunit;

public class I18nTests
{
    [Fact]
    public void IsChineseFindsAnIdeographInMixedText()
    {
        Assert.True("Caja 收银".IsChinese());
        Assert.False("Caja".IsChinese());
        Assert.False(((string)null).IsChinese());
    }

    [Fact]
    public void UpperFirstCharChangesOnlyTheFirstLetter()
    {
        Assert.Equal("Configuración", "configuración".UpperFirstChar());
        Assert.Null("".UpperFirstChar());
    }
}
