<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.TrybSerwisowyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PomocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OProgramieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PomocDoProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_status = New System.Windows.Forms.TextBox
        Me.cmd_polacz = New System.Windows.Forms.Button
        Me.cmd_odlacz = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.Opt_haslo1 = New System.Windows.Forms.RadioButton
        Me.txt_haslo = New System.Windows.Forms.TextBox
        Me.Opt_poz1 = New System.Windows.Forms.RadioButton
        Me.Opt_poz2 = New System.Windows.Forms.RadioButton
        Me.Opt_poz3 = New System.Windows.Forms.RadioButton
        Me.Opt_negwyl = New System.Windows.Forms.RadioButton
        Me.Opt_negzal = New System.Windows.Forms.RadioButton
        Me.Opt_zalnierozpoznane = New System.Windows.Forms.RadioButton
        Me.Opt_wylnierozpoznane = New System.Windows.Forms.RadioButton
        Me.Opt_c0 = New System.Windows.Forms.RadioButton
        Me.Opt_c1 = New System.Windows.Forms.RadioButton
        Me.Opt_c2 = New System.Windows.Forms.RadioButton
        Me.Opt_c3 = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.Opt_hasloserwis = New System.Windows.Forms.RadioButton
        Me.Opt_haslonowe = New System.Windows.Forms.RadioButton
        Me.Opt_nr = New System.Windows.Forms.RadioButton
        Me.txt_haslo2 = New System.Windows.Forms.TextBox
        Me.Opt_zer = New System.Windows.Forms.RadioButton
        Me.Opt_kod = New System.Windows.Forms.RadioButton
        Me.Opt_kody = New System.Windows.Forms.RadioButton
        Me.Opt_status = New System.Windows.Forms.RadioButton
        Me.Opt_lista = New System.Windows.Forms.RadioButton
        Me.Opt_zalmiernik = New System.Windows.Forms.RadioButton
        Me.Opt_wylmiernik = New System.Windows.Forms.RadioButton
        Me.Opt_aktparametry = New System.Windows.Forms.RadioButton
        Me.cmd_WYSLIJ2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txt_komunikaty = New System.Windows.Forms.TextBox
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PlikToolStripMenuItem, Me.UstawieniaToolStripMenuItem, Me.PomocToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Size = New System.Drawing.Size(822, 24)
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
        Me.UstawieniaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrybSerwisowyToolStripMenuItem})
        Me.UstawieniaToolStripMenuItem.Name = "UstawieniaToolStripMenuItem"
        '
        'TrybSerwisowyToolStripMenuItem
        '
        Me.TrybSerwisowyToolStripMenuItem.Name = "TrybSerwisowyToolStripMenuItem"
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
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_status)
        Me.GroupBox1.Controls.Add(Me.cmd_polacz)
        Me.GroupBox1.Controls.Add(Me.cmd_odlacz)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 30)
        Me.GroupBox1.Size = New System.Drawing.Size(380, 110)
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
        Me.ComboBox1.Location = New System.Drawing.Point(120, 19)
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 48)
        Me.Label4.Name = "Label4"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 77)
        Me.Label2.Name = "Label2"
        '
        'txt_status
        '
        Me.txt_status.Location = New System.Drawing.Point(120, 74)
        Me.txt_status.ReadOnly = True
        Me.txt_status.Size = New System.Drawing.Size(150, 20)
        Me.txt_status.Name = "txt_status"
        '
        'cmd_polacz
        '
        Me.cmd_polacz.Location = New System.Drawing.Point(280, 18)
        Me.cmd_polacz.Size = New System.Drawing.Size(92, 23)
        Me.cmd_polacz.TabIndex = 1
        Me.cmd_polacz.Name = "cmd_polacz"
        '
        'cmd_odlacz
        '
        Me.cmd_odlacz.Location = New System.Drawing.Point(280, 72)
        Me.cmd_odlacz.Size = New System.Drawing.Size(92, 23)
        Me.cmd_odlacz.TabIndex = 2
        Me.cmd_odlacz.Name = "cmd_odlacz"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(410, 35)
        Me.Label3.Name = "Label3"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.WindowsApplication1.My.Resources.Resources.PL
        Me.PictureBox1.Location = New System.Drawing.Point(530, 33)
        Me.PictureBox1.Size = New System.Drawing.Size(32, 20)
        Me.PictureBox1.Name = "PictureBox1"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.WindowsApplication1.My.Resources.Resources.ENG
        Me.PictureBox2.Location = New System.Drawing.Point(570, 33)
        Me.PictureBox2.Size = New System.Drawing.Size(32, 20)
        Me.PictureBox2.Name = "PictureBox2"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 150)
        Me.TabControl1.Size = New System.Drawing.Size(420, 330)
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Opt_haslo1)
        Me.TabPage1.Controls.Add(Me.txt_haslo)
        Me.TabPage1.Controls.Add(Me.Opt_poz1)
        Me.TabPage1.Controls.Add(Me.Opt_poz2)
        Me.TabPage1.Controls.Add(Me.Opt_poz3)
        Me.TabPage1.Controls.Add(Me.Opt_negwyl)
        Me.TabPage1.Controls.Add(Me.Opt_negzal)
        Me.TabPage1.Controls.Add(Me.Opt_zalnierozpoznane)
        Me.TabPage1.Controls.Add(Me.Opt_wylnierozpoznane)
        Me.TabPage1.Controls.Add(Me.Opt_c0)
        Me.TabPage1.Controls.Add(Me.Opt_c1)
        Me.TabPage1.Controls.Add(Me.Opt_c2)
        Me.TabPage1.Controls.Add(Me.Opt_c3)
        Me.TabPage1.Name = "TabPage1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 6)
        Me.Label6.Name = "Label6"
        '
        'Opt_haslo1
        '
        Me.Opt_haslo1.AutoSize = True
        Me.Opt_haslo1.Checked = True
        Me.Opt_haslo1.Location = New System.Drawing.Point(6, 26)
        Me.Opt_haslo1.Name = "Opt_haslo1"
        '
        'txt_haslo
        '
        Me.txt_haslo.Location = New System.Drawing.Point(240, 25)
        Me.txt_haslo.Size = New System.Drawing.Size(100, 20)
        Me.txt_haslo.Name = "txt_haslo"
        '
        'Opt_poz1
        '
        Me.Opt_poz1.AutoSize = True
        Me.Opt_poz1.Location = New System.Drawing.Point(6, 50)
        Me.Opt_poz1.Name = "Opt_poz1"
        '
        'Opt_poz2
        '
        Me.Opt_poz2.AutoSize = True
        Me.Opt_poz2.Location = New System.Drawing.Point(6, 72)
        Me.Opt_poz2.Name = "Opt_poz2"
        '
        'Opt_poz3
        '
        Me.Opt_poz3.AutoSize = True
        Me.Opt_poz3.Location = New System.Drawing.Point(6, 94)
        Me.Opt_poz3.Name = "Opt_poz3"
        '
        'Opt_negwyl
        '
        Me.Opt_negwyl.AutoSize = True
        Me.Opt_negwyl.Location = New System.Drawing.Point(6, 116)
        Me.Opt_negwyl.Name = "Opt_negwyl"
        '
        'Opt_negzal
        '
        Me.Opt_negzal.AutoSize = True
        Me.Opt_negzal.Location = New System.Drawing.Point(6, 138)
        Me.Opt_negzal.Name = "Opt_negzal"
        '
        'Opt_zalnierozpoznane
        '
        Me.Opt_zalnierozpoznane.AutoSize = True
        Me.Opt_zalnierozpoznane.Location = New System.Drawing.Point(6, 160)
        Me.Opt_zalnierozpoznane.Name = "Opt_zalnierozpoznane"
        '
        'Opt_wylnierozpoznane
        '
        Me.Opt_wylnierozpoznane.AutoSize = True
        Me.Opt_wylnierozpoznane.Location = New System.Drawing.Point(6, 182)
        Me.Opt_wylnierozpoznane.Name = "Opt_wylnierozpoznane"
        '
        'Opt_c0
        '
        Me.Opt_c0.AutoSize = True
        Me.Opt_c0.Location = New System.Drawing.Point(6, 204)
        Me.Opt_c0.Name = "Opt_c0"
        '
        'Opt_c1
        '
        Me.Opt_c1.AutoSize = True
        Me.Opt_c1.Location = New System.Drawing.Point(6, 226)
        Me.Opt_c1.Name = "Opt_c1"
        '
        'Opt_c2
        '
        Me.Opt_c2.AutoSize = True
        Me.Opt_c2.Location = New System.Drawing.Point(6, 248)
        Me.Opt_c2.Name = "Opt_c2"
        '
        'Opt_c3
        '
        Me.Opt_c3.AutoSize = True
        Me.Opt_c3.Location = New System.Drawing.Point(6, 270)
        Me.Opt_c3.Name = "Opt_c3"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Opt_hasloserwis)
        Me.TabPage2.Controls.Add(Me.Opt_haslonowe)
        Me.TabPage2.Controls.Add(Me.Opt_nr)
        Me.TabPage2.Controls.Add(Me.txt_haslo2)
        Me.TabPage2.Controls.Add(Me.Opt_zer)
        Me.TabPage2.Controls.Add(Me.Opt_kod)
        Me.TabPage2.Controls.Add(Me.Opt_kody)
        Me.TabPage2.Controls.Add(Me.Opt_status)
        Me.TabPage2.Controls.Add(Me.Opt_lista)
        Me.TabPage2.Controls.Add(Me.Opt_zalmiernik)
        Me.TabPage2.Controls.Add(Me.Opt_wylmiernik)
        Me.TabPage2.Controls.Add(Me.Opt_aktparametry)
        Me.TabPage2.Name = "TabPage2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 6)
        Me.Label5.Name = "Label5"
        '
        'Opt_hasloserwis
        '
        Me.Opt_hasloserwis.AutoSize = True
        Me.Opt_hasloserwis.Checked = True
        Me.Opt_hasloserwis.Location = New System.Drawing.Point(6, 26)
        Me.Opt_hasloserwis.Name = "Opt_hasloserwis"
        '
        'Opt_haslonowe
        '
        Me.Opt_haslonowe.AutoSize = True
        Me.Opt_haslonowe.Location = New System.Drawing.Point(6, 48)
        Me.Opt_haslonowe.Name = "Opt_haslonowe"
        '
        'Opt_nr
        '
        Me.Opt_nr.AutoSize = True
        Me.Opt_nr.Location = New System.Drawing.Point(6, 70)
        Me.Opt_nr.Name = "Opt_nr"
        '
        'txt_haslo2
        '
        Me.txt_haslo2.Location = New System.Drawing.Point(24, 92)
        Me.txt_haslo2.Size = New System.Drawing.Size(100, 20)
        Me.txt_haslo2.Name = "txt_haslo2"
        '
        'Opt_zer
        '
        Me.Opt_zer.AutoSize = True
        Me.Opt_zer.Location = New System.Drawing.Point(6, 118)
        Me.Opt_zer.Name = "Opt_zer"
        '
        'Opt_kod
        '
        Me.Opt_kod.AutoSize = True
        Me.Opt_kod.Location = New System.Drawing.Point(6, 140)
        Me.Opt_kod.Name = "Opt_kod"
        '
        'Opt_kody
        '
        Me.Opt_kody.AutoSize = True
        Me.Opt_kody.Location = New System.Drawing.Point(6, 162)
        Me.Opt_kody.Name = "Opt_kody"
        '
        'Opt_status
        '
        Me.Opt_status.AutoSize = True
        Me.Opt_status.Location = New System.Drawing.Point(6, 184)
        Me.Opt_status.Name = "Opt_status"
        '
        'Opt_lista
        '
        Me.Opt_lista.AutoSize = True
        Me.Opt_lista.Location = New System.Drawing.Point(6, 206)
        Me.Opt_lista.Name = "Opt_lista"
        '
        'Opt_zalmiernik
        '
        Me.Opt_zalmiernik.AutoSize = True
        Me.Opt_zalmiernik.Location = New System.Drawing.Point(6, 228)
        Me.Opt_zalmiernik.Name = "Opt_zalmiernik"
        '
        'Opt_wylmiernik
        '
        Me.Opt_wylmiernik.AutoSize = True
        Me.Opt_wylmiernik.Location = New System.Drawing.Point(6, 250)
        Me.Opt_wylmiernik.Name = "Opt_wylmiernik"
        '
        'Opt_aktparametry
        '
        Me.Opt_aktparametry.AutoSize = True
        Me.Opt_aktparametry.Location = New System.Drawing.Point(6, 272)
        Me.Opt_aktparametry.Name = "Opt_aktparametry"
        '
        'cmd_WYSLIJ2
        '
        Me.cmd_WYSLIJ2.Location = New System.Drawing.Point(12, 487)
        Me.cmd_WYSLIJ2.Size = New System.Drawing.Size(92, 23)
        Me.cmd_WYSLIJ2.TabIndex = 3
        Me.cmd_WYSLIJ2.Name = "cmd_WYSLIJ2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt_komunikaty)
        Me.GroupBox2.Location = New System.Drawing.Point(440, 150)
        Me.GroupBox2.Size = New System.Drawing.Size(370, 360)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.Name = "GroupBox2"
        '
        'txt_komunikaty
        '
        Me.txt_komunikaty.Location = New System.Drawing.Point(8, 18)
        Me.txt_komunikaty.Multiline = True
        Me.txt_komunikaty.ReadOnly = True
        Me.txt_komunikaty.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_komunikaty.Size = New System.Drawing.Size(354, 334)
        Me.txt_komunikaty.Name = "txt_komunikaty"
        '
        'SerialPort1
        '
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
        'Timer4
        '
        Me.Timer4.Interval = 50
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 520)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Text = "RFID Reader"
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmd_WYSLIJ2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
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
    Friend WithEvents TrybSerwisowyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PomocToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OProgramieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PomocDoProgramuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_status As System.Windows.Forms.TextBox
    Friend WithEvents cmd_polacz As System.Windows.Forms.Button
    Friend WithEvents cmd_odlacz As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Opt_haslo1 As System.Windows.Forms.RadioButton
    Friend WithEvents txt_haslo As System.Windows.Forms.TextBox
    Friend WithEvents Opt_poz1 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_poz2 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_poz3 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_negwyl As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_negzal As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_zalnierozpoznane As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_wylnierozpoznane As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_c0 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_c1 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_c2 As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_c3 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Opt_hasloserwis As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_haslonowe As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_nr As System.Windows.Forms.RadioButton
    Friend WithEvents txt_haslo2 As System.Windows.Forms.TextBox
    Friend WithEvents Opt_zer As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_kod As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_kody As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_status As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_lista As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_zalmiernik As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_wylmiernik As System.Windows.Forms.RadioButton
    Friend WithEvents Opt_aktparametry As System.Windows.Forms.RadioButton
    Friend WithEvents cmd_WYSLIJ2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_komunikaty As System.Windows.Forms.TextBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
End Class
