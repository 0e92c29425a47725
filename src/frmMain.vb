''' <summary>
''' Filters keystrokes in txtInput according to which radio button is checked: letters, digits,
''' punctuation symbols, anything, or nothing when none is checked. A rejected key is swallowed and
''' an error box is shown. Changing the radio selection clears the box, so text typed under one rule
''' is not kept under another. On load, the form caption is set to the name the user enters, and a
''' check box shows or hides a picture.
''' </summary>
Public Class frmMain


    Private Sub txtInput_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtInput.KeyPress
        ' determine which radio item is checked
        If radLetters.Checked = True Then
            ' ASCII 65–90 are A–Z and 97–122 are a–z. Backspace is let through so the user can
            ' still delete.
            If (Asc(e.KeyChar) >= 65 And Asc(e.KeyChar) <= 90) Or (Asc(e.KeyChar) >= 97 And Asc(e.KeyChar) <= 122) Or e.KeyChar = ControlChars.Back Then
                e.Handled = False
            Else
                ' Setting Handled to True keeps the key out of the text box.
                e.Handled = True
                MessageBox.Show("Only letters can be entered.", "Invalid Content", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf radNumbers.Checked = True Then
            ' ASCII 48–57 are the digits 0–9.
            If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or e.KeyChar = ControlChars.Back Then
                e.Handled = False
            Else
                e.Handled = True
                MessageBox.Show("Only numbers can be entered.", "Invalid Content", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf radCharacters.Checked = True Then
            ' These four ranges cover every printable non-alphanumeric ASCII symbol from "!" to
            ' "~". Space (32) falls outside them and is rejected.
            If (Asc(e.KeyChar) >= 33 And Asc(e.KeyChar) <= 47) Or (Asc(e.KeyChar) >= 58 And Asc(e.KeyChar) <= 64) Or (Asc(e.KeyChar) >= 91 And Asc(e.KeyChar) <= 96) Or (Asc(e.KeyChar) >= 123 And Asc(e.KeyChar) <= 126) Or e.KeyChar = ControlChars.Back Then
                e.Handled = False
            Else
                e.Handled = True
                MessageBox.Show("Only characters can be entered.", "Invalid Content", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        ElseIf radEverything.Checked = True Then
            ' Returning leaves Handled False, so any key passes.
            Return
        Else
            ' With no radio button checked, every key is blocked, Backspace included.
            e.Handled = True
            MessageBox.Show("No content allowed. Please make a selection first.", "No Selection", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub radLetters_CheckedChanged(sender As Object, e As System.EventArgs) Handles radLetters.CheckedChanged
        txtInput.Text = ""
        txtInput.Focus()
    End Sub

    Private Sub radNumbers_CheckedChanged(sender As Object, e As System.EventArgs) Handles radNumbers.CheckedChanged
        txtInput.Text = ""
        txtInput.Focus()
    End Sub

    Private Sub radCharacters_CheckedChanged(sender As Object, e As System.EventArgs) Handles radCharacters.CheckedChanged
        txtInput.Text = ""
        txtInput.Focus()
    End Sub

    Private Sub radEverything_CheckedChanged(sender As Object, e As System.EventArgs) Handles radEverything.CheckedChanged
        txtInput.Text = ""
        txtInput.Focus()
    End Sub

    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Whatever the prompt returns becomes the window title.
        Me.Text = InputBox("Please enter your name.", "Enter Name")
    End Sub

    Private Sub chkShowPic_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkShowPic.CheckedChanged
        If chkShowPic.Checked = True Then
            picGhostBust.Visible = True
        Else
            picGhostBust.Visible = False
        End If
    End Sub

    Private Sub btnExit_Click(sender As Object, e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
