''' <summary>
''' Start-up chooser where the checked radio button decides whether Form2 or Form3 opens; the
''' matching flag is then reset to zero and this form hides, and closing it ends the whole program.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Opt_cs27.Checked = True
        Opt_rfid.Checked = False
        cmd_start.Focus()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    Private Sub cmd_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_start.Click

        ' If neither option is checked, nothing opens and this form stays visible.
        If Opt_rfid.Checked = True Then
            Form2.Show()
            Flaga_przel2 = 0
            Me.Hide()
        ElseIf Opt_cs27.Checked = True Then
            Form3.Show()
            Flaga_przel = 0
            Me.Hide()
        End If

    End Sub

End Class
