<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.opt_olej = New System.Windows.Forms.RadioButton
        Me.opt_woda = New System.Windows.Forms.RadioButton
        Me.opt_dowolna = New System.Windows.Forms.RadioButton
        Me.txt_gestosc = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt_zakres = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_woda = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmd_wyslij2 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        '
        'opt_olej
        '
        Me.opt_olej.AutoSize = True
        Me.opt_olej.Checked = True
        Me.opt_olej.Location = New System.Drawing.Point(25, 30)
        Me.opt_olej.Name = "opt_olej"
        '
        'opt_woda
        '
        Me.opt_woda.AutoSize = True
        Me.opt_woda.Location = New System.Drawing.Point(25, 53)
        Me.opt_woda.Name = "opt_woda"
        '
        'opt_dowolna
        '
        Me.opt_dowolna.AutoSize = True
        Me.opt_dowolna.Location = New System.Drawing.Point(25, 76)
        Me.opt_dowolna.Name = "opt_dowolna"
        '
        'txt_gestosc
        '
        Me.txt_gestosc.Location = New System.Drawing.Point(260, 75)
        Me.txt_gestosc.Size = New System.Drawing.Size(60, 20)
        Me.txt_gestosc.TabIndex = 3
        Me.txt_gestosc.Name = "txt_gestosc"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 100)
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 128)
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 149)
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 172)
        Me.Label6.Name = "Label6"
        '
        'txt_zakres
        '
        Me.txt_zakres.Location = New System.Drawing.Point(260, 169)
        Me.txt_zakres.Size = New System.Drawing.Size(60, 20)
        Me.txt_zakres.TabIndex = 4
        Me.txt_zakres.Name = "txt_zakres"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 200)
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(25, 223)
        Me.Label9.Name = "Label9"
        '
        'txt_woda
        '
        Me.txt_woda.Location = New System.Drawing.Point(120, 220)
        Me.txt_woda.ReadOnly = True
        Me.txt_woda.Size = New System.Drawing.Size(60, 20)
        Me.txt_woda.Name = "txt_woda"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(185, 223)
        Me.Label10.Name = "Label10"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 246)
        Me.Label12.Name = "Label12"
        '
        'cmd_wyslij2
        '
        Me.cmd_wyslij2.Location = New System.Drawing.Point(260, 270)
        Me.cmd_wyslij2.Size = New System.Drawing.Size(90, 23)
        Me.cmd_wyslij2.TabIndex = 5
        Me.cmd_wyslij2.Name = "cmd_wyslij2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 303)
        Me.Label13.Name = "Label13"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(12, 320)
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(400, 20)
        Me.TextBox4.Name = "TextBox4"
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 352)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cmd_wyslij2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt_woda)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_zakres)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_gestosc)
        Me.Controls.Add(Me.opt_dowolna)
        Me.Controls.Add(Me.opt_woda)
        Me.Controls.Add(Me.opt_olej)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents opt_olej As System.Windows.Forms.RadioButton
    Friend WithEvents opt_woda As System.Windows.Forms.RadioButton
    Friend WithEvents opt_dowolna As System.Windows.Forms.RadioButton
    Friend WithEvents txt_gestosc As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_zakres As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_woda As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmd_wyslij2 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
End Class
