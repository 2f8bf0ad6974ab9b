Option Strict On
Option Explicit On

''' <summary>
''' Locks the name field when the Record button is pressed, clears the three text boxes and the list
''' and unlocks the name for new input on Button2, and closes the form on Button3.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' btnCalculate is the button labelled Record.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        btnCalculate.Visible = True
        ' The name stays fixed until the Button2 handler sets ReadOnly back to False.
        txtName.ReadOnly = True

    End Sub


    Private Sub lstLetterInfo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstLetterInfo.SelectedIndexChanged
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtName.Clear()
        txtLetter.Clear()
        txtNumber.Clear()
        lstLetterInfo.Items.Clear()
        txtName.ReadOnly = False
        txtName.Focus()
    End Sub

End Class
