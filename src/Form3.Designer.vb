<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.PlikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WyjscieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UstawieniaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OkresPomiarowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PomocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OProgramieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PomocDoProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.cmd_odczytaj1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.opt_adres = New System.Windows.Forms.RadioButton
        Me.opt_czas = New System.Windows.Forms.RadioButton
        Me.opt_zakres_pomiar = New System.Windows.Forms.RadioButton
        Me.opt_zakres_zapis = New System.Windows.Forms.RadioButton
        Me.opt_ust_min = New System.Windows.Forms.RadioButton
        Me.opt_ust_prod = New System.Windows.Forms.RadioButton
        Me.txt_wartosc = New System.Windows.Forms.TextBox
        Me.cmd_WYSLIJ = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.txt_komunikat = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txt_H1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_H2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt_U1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txt_U2 = New System.Windows.Forms.TextBox
        Me.cmd_start1 = New System.Windows.Forms.Button
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlikToolStripMenuItem, Me.UstawieniaToolStripMenuItem, Me.PomocToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Size = New System.Drawing.Size(564, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'PlikToolStripMenuItem
        '
        Me.PlikToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WyjscieToolStripMenuItem})
        Me.PlikToolStripMenuItem.Name = "PlikToolStripMenuItem"
        '
        'WyjscieToolStripMenuItem
        '
        Me.WyjscieToolStripMenuItem.Name = "WyjscieToolStripMenuItem"
        '
        'UstawieniaToolStripMenuItem
        '
        Me.UstawieniaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OkresPomiarowToolStripMenuItem})
        Me.UstawieniaToolStripMenuItem.Name = "UstawieniaToolStripMenuItem"
        '
        'OkresPomiarowToolStripMenuItem
        '
        Me.OkresPomiarowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SToolStripMenuItem, Me.SToolStripMenuItem1})
        Me.OkresPomiarowToolStripMenuItem.Name = "OkresPomiarowToolStripMenuItem"
        '
        'SToolStripMenuItem
        '
        Me.SToolStripMenuItem.Checked = True
        Me.SToolStripMenuItem.Name = "SToolStripMenuItem"
        '
        'SToolStripMenuItem1
        '
        Me.SToolStripMenuItem1.Name = "SToolStripMenuItem1"
        '
        'PomocToolStripMenuItem
        '
        Me.PomocToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OProgramieToolStripMenuItem, Me.PomocDoProgramuToolStripMenuItem})
        Me.PomocToolStripMenuItem.Name = "PomocToolStripMenuItem"
        '
        'OProgramieToolStripMenuItem
        '
        Me.OProgramieToolStripMenuItem.Name = "OProgramieToolStripMenuItem"
        '
        'PomocDoProgramuToolStripMenuItem
        '
        Me.PomocDoProgramuToolStripMenuItem.Name = "PomocDoProgramuToolStripMenuItem"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 30)
        Me.GroupBox1.Size = New System.Drawing.Size(300, 75)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(110, 19)
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 50)
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(330, 35)
        Me.Label3.Name = "Label3"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.WindowsApplication1.My.Resources.Resources.PL
        Me.PictureBox1.Location = New System.Drawing.Point(450, 33)
        Me.PictureBox1.Size = New System.Drawing.Size(32, 20)
        Me.PictureBox1.Name = "PictureBox1"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.WindowsApplication1.My.Resources.Resources.ENG
        Me.PictureBox2.Location = New System.Drawing.Point(490, 33)
        Me.PictureBox2.Size = New System.Drawing.Size(32, 20)
        Me.PictureBox2.Name = "PictureBox2"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Location = New System.Drawing.Point(330, 70)
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.Name = "PictureBox3"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.Location = New System.Drawing.Point(360, 70)
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.Name = "PictureBox4"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Black
        Me.PictureBox5.Location = New System.Drawing.Point(390, 70)
        Me.PictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox5.Name = "PictureBox5"
        '
        'cmd_odczytaj1
        '
        Me.cmd_odczytaj1.Location = New System.Drawing.Point(330, 115)
        Me.cmd_odczytaj1.Size = New System.Drawing.Size(100, 23)
        Me.cmd_odczytaj1.TabIndex = 2
        Me.cmd_odczytaj1.Name = "cmd_odczytaj1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(440, 116)
        Me.TextBox1.Size = New System.Drawing.Size(110, 20)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Name = "TextBox1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.opt_adres)
        Me.GroupBox2.Controls.Add(Me.opt_czas)
        Me.GroupBox2.Controls.Add(Me.opt_zakres_pomiar)
        Me.GroupBox2.Controls.Add(Me.opt_zakres_zapis)
        Me.GroupBox2.Controls.Add(Me.opt_ust_min)
        Me.GroupBox2.Controls.Add(Me.opt_ust_prod)
        Me.GroupBox2.Controls.Add(Me.txt_wartosc)
        Me.GroupBox2.Controls.Add(Me.cmd_WYSLIJ)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txt_komunikat)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 115)
        Me.GroupBox2.Size = New System.Drawing.Size(300, 250)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.Name = "GroupBox2"
        '
        'opt_adres
        '
        Me.opt_adres.AutoSize = True
        Me.opt_adres.Location = New System.Drawing.Point(10, 20)
        Me.opt_adres.Checked = True
        Me.opt_adres.Name = "opt_adres"
        '
        'opt_czas
        '
        Me.opt_czas.AutoSize = True
        Me.opt_czas.Location = New System.Drawing.Point(10, 43)
        Me.opt_czas.Name = "opt_czas"
        '
        'opt_zakres_pomiar
        '
        Me.opt_zakres_pomiar.AutoSize = True
        Me.opt_zakres_pomiar.Location = New System.Drawing.Point(10, 66)
        Me.opt_zakres_pomiar.Name = "opt_zakres_pomiar"
        '
        'opt_zakres_zapis
        '
        Me.opt_zakres_zapis.AutoSize = True
        Me.opt_zakres_zapis.Location = New System.Drawing.Point(10, 89)
        Me.opt_zakres_zapis.Name = "opt_zakres_zapis"
        '
        'opt_ust_min
        '
        Me.opt_ust_min.AutoSize = True
        Me.opt_ust_min.Location = New System.Drawing.Point(10, 112)
        Me.opt_ust_min.Name = "opt_ust_min"
        '
        'opt_ust_prod
        '
        Me.opt_ust_prod.AutoSize = True
        Me.opt_ust_prod.Location = New System.Drawing.Point(10, 135)
        Me.opt_ust_prod.Name = "opt_ust_prod"
        '
        'txt_wartosc
        '
        Me.txt_wartosc.Location = New System.Drawing.Point(10, 162)
        Me.txt_wartosc.Size = New System.Drawing.Size(80, 20)
        Me.txt_wartosc.TabIndex = 6
        Me.txt_wartosc.Name = "txt_wartosc"
        '
        'cmd_WYSLIJ
        '
        Me.cmd_WYSLIJ.Location = New System.Drawing.Point(100, 160)
        Me.cmd_WYSLIJ.Size = New System.Drawing.Size(90, 23)
        Me.cmd_WYSLIJ.TabIndex = 7
        Me.cmd_WYSLIJ.Name = "cmd_WYSLIJ"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 195)
        Me.Label17.Name = "Label17"
        '
        'txt_komunikat
        '
        Me.txt_komunikat.Location = New System.Drawing.Point(10, 212)
        Me.txt_komunikat.ReadOnly = True
        Me.txt_komunikat.Size = New System.Drawing.Size(280, 20)
        Me.txt_komunikat.Name = "txt_komunikat"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txt_H1)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.txt_H2)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txt_U1)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txt_U2)
        Me.GroupBox3.Controls.Add(Me.cmd_start1)
        Me.GroupBox3.Location = New System.Drawing.Point(330, 150)
        Me.GroupBox3.Size = New System.Drawing.Size(220, 215)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.Name = "GroupBox3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 20)
        Me.Label7.Name = "Label7"
        '
        'txt_H1
        '
        Me.txt_H1.Location = New System.Drawing.Point(10, 37)
        Me.txt_H1.ReadOnly = True
        Me.txt_H1.Size = New System.Drawing.Size(100, 20)
        Me.txt_H1.Name = "txt_H1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 63)
        Me.Label8.Name = "Label8"
        '
        'txt_H2
        '
        Me.txt_H2.Location = New System.Drawing.Point(10, 80)
        Me.txt_H2.ReadOnly = True
        Me.txt_H2.Size = New System.Drawing.Size(100, 20)
        Me.txt_H2.Name = "txt_H2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 106)
        Me.Label9.Name = "Label9"
        '
        'txt_U1
        '
        Me.txt_U1.Location = New System.Drawing.Point(10, 123)
        Me.txt_U1.ReadOnly = True
        Me.txt_U1.Size = New System.Drawing.Size(100, 20)
        Me.txt_U1.Name = "txt_U1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 149)
        Me.Label10.Name = "Label10"
        '
        'txt_U2
        '
        Me.txt_U2.Location = New System.Drawing.Point(10, 166)
        Me.txt_U2.ReadOnly = True
        Me.txt_U2.Size = New System.Drawing.Size(100, 20)
        Me.txt_U2.Name = "txt_U2"
        '
        'cmd_start1
        '
        Me.cmd_start1.Location = New System.Drawing.Point(120, 164)
        Me.cmd_start1.Size = New System.Drawing.Size(90, 23)
        Me.cmd_start1.TabIndex = 8
        Me.cmd_start1.Text = "START"
        Me.cmd_start1.Name = "cmd_start1"
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 4800
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 50
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 377)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Text = "CS27 Reader"
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmd_odczytaj1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PlikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WyjscieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UstawieniaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OkresPomiarowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PomocToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OProgramieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PomocDoProgramuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents cmd_odczytaj1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_adres As System.Windows.Forms.RadioButton
    Friend WithEvents opt_czas As System.Windows.Forms.RadioButton
    Friend WithEvents opt_zakres_pomiar As System.Windows.Forms.RadioButton
    Friend WithEvents opt_zakres_zapis As System.Windows.Forms.RadioButton
    Friend WithEvents opt_ust_min As System.Windows.Forms.RadioButton
    Friend WithEvents opt_ust_prod As System.Windows.Forms.RadioButton
    Friend WithEvents txt_wartosc As System.Windows.Forms.TextBox
    Friend WithEvents cmd_WYSLIJ As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txt_komunikat As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_H1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_H2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_U1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_U2 As System.Windows.Forms.TextBox
    Friend WithEvents cmd_start1 As System.Windows.Forms.Button
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
End Class
