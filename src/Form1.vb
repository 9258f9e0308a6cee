' Converts a temperature between Celsius and Fahrenheit. Each direction button enables its entry
' group and sets the shared celcius flag. Calculate requires both boxes to be within -200 to 200,
' then the flag picks the conversion and the result goes to a label.
Imports System.Math

Public Class Form1

    ''' <summary>
    ''' Set True by the C-to-F button and False by F-to-C; Clear leaves it unchanged, and it starts
    ''' False.
    ''' </summary>
    Dim celcius As Boolean

    Private Sub btnCtoF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCtoF.Click

        GroupBox1.Enabled = True 'makes entry box activated
        celcius = True
    End Sub

    Private Sub btnFtoC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFtoC.Click

        GroupBox2.Enabled = True 'makes entry box activated
        celcius = False
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        Dim answer As String

        ' Val returns 0 for blank or non-numeric text, so a blank box passes; both boxes are
        ' checked whatever the direction.
        If Val(txtCelcius.Text) < -200 Or Val(txtCelcius.Text) > 200 Then
            txtCelcius.Clear() 'errocontrol
            txtCelcius.Focus()
        ElseIf Val(txtFahrenheit.Text) < -200 Or Val(txtFahrenheit.Text) > 200 Then
            txtFahrenheit.Clear() 'errocontrol
            txtFahrenheit.Focus()

        ElseIf celcius = True Then
            answer = CelToFahr(Val(txtCelcius.Text))
            lblAnswer.Text = txtCelcius.Text & " deg C = " & answer & " deg Far"
            'output goes to label

        Else
            answer = FahrToCel(Val(txtFahrenheit.Text))
            lblAnswer.Text = txtFahrenheit.Text & " deg Far = " & answer & " deg C"

        End If

    End Sub

    Function CelToFahr(ByVal Celcius As Double) As Single
        ' Example: 100 gives 1.8 * 100 + 32 = 212.
        Return 1.8 * Celcius + 32
    End Function

    Function FahrToCel(ByVal Fahr As Double) As Single
        ' Example: 212 gives (212 - 32) * 5/9 = 100.
        Return (Fahr - 32) * (5 / 9)

    End Function

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        lblAnswer.Text = "" 'clear the output label
        txtCelcius.Clear() 'empty the entry text boxes
        txtFahrenheit.Clear() 'to wipe the data
        GroupBox1.Enabled = False 'disables the entry boxes
        GroupBox2.Enabled = False 'to prevent data entry
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        Me.Close() 'closes the program
    End Sub
End Class
