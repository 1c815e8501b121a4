' The options' rules that the configuration rests on.
Public Class RulesTests
    <Fact>
    Public Sub OffsetDefaultAndRandomExcludeEachOther()
        Dim main = ShowMain()
        LoadDepthMap(main)
        Dim options = OptionsDialog()
        ' dalea and dpppd exclude each other, and dpp takes a typed offset only when neither is
        ' checked.
        options.dalea.Checked = True
        Assert.False(options.dpppd.Checked OrElse options.dpp.Enabled)
        options.dpppd.Checked = True
        Assert.False(options.dalea.Checked OrElse options.dpp.Enabled)
        options.dpppd.Checked = False
        Assert.True(options.dpp.Enabled)
        options.dpp.Text = "42"
        ' Value 21 is the offset. It holds the typed number here, 9999 for the default and 9998
        ' for random.
        Assert.Equal("42", Values(SaveConfiguration(main))(21))
    End Sub

    <Fact>
    Public Sub AutomaticSizeDisablesTheNumberAndWrites9999()
        Dim main = ShowMain()
        LoadDepthMap(main)
        Dim options = OptionsDialog()
        options.li.Text = "640"
        ' Unchecking haut enables the height box. li keeps 640 but stays disabled and writes 9999
        ' while laut is checked.
        options.haut.Checked = False
        Assert.False(options.li.Enabled)
        Assert.True(options.hi.Enabled)
        options.hi.Text = "480"
        Assert.Equal({"9999", "480"}, Values(SaveConfiguration(main)).Skip(3).Take(2).ToArray())
        options.haut.Checked = True
        Assert.False(options.hi.Enabled)
    End Sub
End Class
