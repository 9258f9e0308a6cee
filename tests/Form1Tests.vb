Imports System.Windows.Forms
Imports Xunit

' Drives the program's own Form1 as a user does. Mono's Windows Forms wants one thread, so every
' form test stays in this one class, which xunit runs one test at a time.
Public Class Form1Tests

    Private ReadOnly form As New Form1

    Public Sub New()
        form.Show()
    End Sub

    Private Function Find(ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Click(ByVal name As String)
        CType(Find(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub CalculateClearsAndFocusesABoxOutOfRange()
        Click("btnCtoF")
        Assert.True(Find("GroupBox1").Enabled)
        Find("txtCelcius").Text = "250"
        Click("btnCalculate")
        Assert.Equal("", Find("txtCelcius").Text)
        Assert.True(Find("txtCelcius").Focused)
        Assert.Equal("", Find("lblAnswer").Text)

        Click("btnFtoC")
        Assert.True(Find("GroupBox2").Enabled)
        Find("txtFahrenheit").Text = "-300"
        Click("btnCalculate")
        Assert.Equal("", Find("txtFahrenheit").Text)
        Assert.True(Find("txtFahrenheit").Focused)
        Assert.Equal("", Find("lblAnswer").Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub CalculateConvertsCelciusToFahrenheit()
        Click("btnCtoF")
        Find("txtCelcius").Text = "36.6"
        Click("btnCalculate")
        Assert.Equal("36.6 deg C = 97.88 deg Far", Find("lblAnswer").Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub CalculateConvertsFahrenheitToCelcius()
        Click("btnFtoC")
        Find("txtFahrenheit").Text = "98.6"
        Click("btnCalculate")
        Assert.Equal("98.6 deg Far = 37 deg C", Find("lblAnswer").Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ClearEmptiesAndDisablesTheBoxes()
        Click("btnCtoF")
        Click("btnFtoC")
        Find("txtCelcius").Text = "10"
        Find("txtFahrenheit").Text = "50"
        Click("btnCalculate")
        Click("btnClear")
        Assert.Equal("", Find("lblAnswer").Text)
        Assert.Equal("", Find("txtCelcius").Text)
        Assert.Equal("", Find("txtFahrenheit").Text)
        Assert.False(Find("GroupBox1").Enabled)
        Assert.False(Find("GroupBox2").Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub ExitProgramClosesTheForm()
        Click("btnExit")
        Assert.True(form.IsDisposed)
    End Sub
End Class
