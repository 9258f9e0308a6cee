Imports System.Windows.Forms
Imports Xunit

' Drives the program's own Form1 as a user does. Mono's Windows Forms wants one thread, so every
' form test stays in this one class, which xunit runs one test at a time.
Public Class Form1Tests
    Implements IDisposable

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

    ' Activate a direction, type the value into its box, click Calculate Conversion; the label's text.
    Private Function Calculate(ByVal activate As String, ByVal box As String, ByVal value As String) As String
        Click(activate)
        Find(box).Text = value
        Click("btnCalculate")
        Return Find("lblAnswer").Text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    <Fact>
    Public Sub CalculateClearsAndFocusesABoxOutOfRange()
        Assert.Equal("", Calculate("btnCtoF", "txtCelcius", "250"))
        Assert.True(Find("GroupBox1").Enabled)
        Assert.Equal("", Find("txtCelcius").Text)
        Assert.True(Find("txtCelcius").Focused)

        Assert.Equal("", Calculate("btnFtoC", "txtFahrenheit", "-300"))
        Assert.True(Find("GroupBox2").Enabled)
        Assert.Equal("", Find("txtFahrenheit").Text)
        Assert.True(Find("txtFahrenheit").Focused)
    End Sub

    <Fact>
    Public Sub CalculateConvertsCelciusToFahrenheit()
        Assert.Equal("36.6 deg C = 97.88 deg Far", Calculate("btnCtoF", "txtCelcius", "36.6"))
    End Sub

    <Fact>
    Public Sub CalculateConvertsFahrenheitToCelcius()
        Assert.Equal("98.6 deg Far = 37 deg C", Calculate("btnFtoC", "txtFahrenheit", "98.6"))
    End Sub

    <Fact>
    Public Sub ClearEmptiesAndDisablesTheBoxes()
        Calculate("btnCtoF", "txtCelcius", "10")
        Calculate("btnFtoC", "txtFahrenheit", "50")
        Click("btnClear")
        Assert.Equal("", Find("lblAnswer").Text)
        Assert.Equal("", Find("txtCelcius").Text)
        Assert.Equal("", Find("txtFahrenheit").Text)
        Assert.False(Find("GroupBox1").Enabled)
        Assert.False(Find("GroupBox2").Enabled)
    End Sub

    <Fact>
    Public Sub ExitProgramClosesTheForm()
        Click("btnExit")
        Assert.True(form.IsDisposed)
    End Sub
End Class
