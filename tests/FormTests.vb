''' <summary>
''' Checks Form3's weight calculation and the switching between Form1 and Form3, mostly through the
''' shared default form instances, so window visibility carries from one test to the next.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub CalculateShowsTheWeightOfTheFormula()
        Form3.Show()
        Form3.TextBox37.Text = "Fe3O4"
        Form3.Button7.PerformClick()
        Assert.Equal("231.5386", Form3.TextBox38.Text)
        ' Lowercase symbols do not match, so the same formula shows "Unknown" instead of a weight.
        Form3.TextBox37.Text = "fe3o4"
        Form3.Button7.PerformClick()
        Assert.Equal("Unknown", Form3.TextBox38.Text)
    End Sub

    <Fact>
    Public Sub CalculateWeightReadsSymbolsAndCounts()
        Dim form As New Form3()
        Assert.Equal(110.986, form.CalculateWeight("CaCl2"), 3)
        Assert.Equal(18.01528, form.CalculateWeight("H2O"), 3)
        ' An empty formula gives zero, while an unrecognised symbol throws KeyNotFoundException
        ' instead of returning a value.
        Assert.Equal(0.0F, form.CalculateWeight(""))
        Assert.Throws(Of KeyNotFoundException)(Function() form.CalculateWeight("Xx2"))
        Assert.Throws(Of KeyNotFoundException)(Function() form.CalculateWeight("fe"))
    End Sub

    <Fact>
    Public Sub GoBackHidesForm3AndShowsForm1()
        ' Hiding Form1 first means the later Visible check passes only if the menu item shows it
        ' again.
        Form1.Hide()
        Form3.Show()
        Form3.ReturnToolStripMenuItem.PerformClick()
        Assert.False(Form3.Visible)
        Assert.True(Form1.Visible)
    End Sub

    <Fact>
    Public Sub ClosingForm3ShowsForm1()
        Form1.Hide()
        Form3.Show()
        Form3.Close()
        Assert.True(Form1.Visible)
    End Sub

    <Fact>
    Public Sub Form1ButtonShowsForm3AndHidesForm1()
        Form1.Show()
        Form1.Button1.PerformClick()
        Assert.True(Form3.Visible)
        Assert.False(Form1.Visible)
    End Sub
End Class
