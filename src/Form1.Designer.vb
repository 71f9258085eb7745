<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.SkyDarkForm1 = New WindowsApplication1.SkyDarkForm()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SkyDarkButton6 = New WindowsApplication1.SkyDarkButton()
        Me.SkyDarkCheck13 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkCheck12 = New WindowsApplication1.SkyDarkCheck()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SkyDarkCheck11 = New WindowsApplication1.SkyDarkCheck()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SkyDarkCheck10 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkButton5 = New WindowsApplication1.SkyDarkButton()
        Me.SkyDarkCheck9 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkCheck8 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkCheck7 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkCheck6 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkCheck5 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkCheck4 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkCheck3 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkCheck2 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkCheck1 = New WindowsApplication1.SkyDarkCheck()
        Me.SkyDarkButton4 = New WindowsApplication1.SkyDarkButton()
        Me.SkyDarkButton3 = New WindowsApplication1.SkyDarkButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SkyDarkButton2 = New WindowsApplication1.SkyDarkButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SkyDarkButton1 = New WindowsApplication1.SkyDarkButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SkyDarkForm1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "RegEx Hunter 2014"
        Me.NotifyIcon1.Visible = True
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 10
        '
        'Timer4
        '
        Me.Timer4.Interval = 8888
        '
        'SkyDarkForm1
        '
        Me.SkyDarkForm1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SkyDarkForm1.Controls.Add(Me.Label6)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkButton6)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck13)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck12)
        Me.SkyDarkForm1.Controls.Add(Me.Label5)
        Me.SkyDarkForm1.Controls.Add(Me.Label4)
        Me.SkyDarkForm1.Controls.Add(Me.Label3)
        Me.SkyDarkForm1.Controls.Add(Me.PictureBox1)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck11)
        Me.SkyDarkForm1.Controls.Add(Me.ProgressBar1)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck10)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkButton5)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck9)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck8)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck7)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck6)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck5)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck4)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck3)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck2)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkCheck1)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkButton4)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkButton3)
        Me.SkyDarkForm1.Controls.Add(Me.Label2)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkButton2)
        Me.SkyDarkForm1.Controls.Add(Me.Label1)
        Me.SkyDarkForm1.Controls.Add(Me.SkyDarkButton1)
        Me.SkyDarkForm1.Controls.Add(Me.TextBox1)
        Me.SkyDarkForm1.Controls.Add(Me.TextBox2)
        Me.SkyDarkForm1.Controls.Add(Me.ListBox1)
        Me.SkyDarkForm1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SkyDarkForm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkyDarkForm1.ForeColor = System.Drawing.Color.SkyBlue
        Me.SkyDarkForm1.Location = New System.Drawing.Point(0, 0)
        Me.SkyDarkForm1.Name = "SkyDarkForm1"
        Me.SkyDarkForm1.Size = New System.Drawing.Size(777, 666)
        Me.SkyDarkForm1.TabIndex = 8
        Me.SkyDarkForm1.Text = "RegEx Hunter 2014  - Coded By Alex Carter  www.blog.example"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(151, 300)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 24)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Load"
        '
        'SkyDarkButton6
        '
        Me.SkyDarkButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkyDarkButton6.Location = New System.Drawing.Point(650, 70)
        Me.SkyDarkButton6.Name = "SkyDarkButton6"
        Me.SkyDarkButton6.Size = New System.Drawing.Size(113, 23)
        Me.SkyDarkButton6.TabIndex = 62
        Me.SkyDarkButton6.Text = "Clear"
        '
        'SkyDarkCheck13
        '
        Me.SkyDarkCheck13.Checked = False
        Me.SkyDarkCheck13.Location = New System.Drawing.Point(457, 189)
        Me.SkyDarkCheck13.Name = "SkyDarkCheck13"
        Me.SkyDarkCheck13.Size = New System.Drawing.Size(88, 18)
        Me.SkyDarkCheck13.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck13.TabIndex = 61
        Me.SkyDarkCheck13.Text = "[0-9]{2,5}"
        '
        'SkyDarkCheck12
        '
        Me.SkyDarkCheck12.Checked = False
        Me.SkyDarkCheck12.Location = New System.Drawing.Point(352, 188)
        Me.SkyDarkCheck12.Name = "SkyDarkCheck12"
        Me.SkyDarkCheck12.Size = New System.Drawing.Size(88, 18)
        Me.SkyDarkCheck12.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck12.TabIndex = 60
        Me.SkyDarkCheck12.Text = "[a-z]{2,5}"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(181, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(474, 13)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "RegEx Hunter 2014  - Coded By Alex Carter  www.blog.example"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(695, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 18)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(647, 187)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 18)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Items"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.PS_Logo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(13, 23)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(149, 134)
        Me.PictureBox1.TabIndex = 50
        Me.PictureBox1.TabStop = False
        '
        'SkyDarkCheck11
        '
        Me.SkyDarkCheck11.Checked = False
        Me.SkyDarkCheck11.Location = New System.Drawing.Point(410, 165)
        Me.SkyDarkCheck11.Name = "SkyDarkCheck11"
        Me.SkyDarkCheck11.Size = New System.Drawing.Size(42, 18)
        Me.SkyDarkCheck11.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck11.TabIndex = 42
        Me.SkyDarkCheck11.Text = "|"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 613)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(753, 45)
        Me.ProgressBar1.TabIndex = 2
        '
        'SkyDarkCheck10
        '
        Me.SkyDarkCheck10.Checked = False
        Me.SkyDarkCheck10.Location = New System.Drawing.Point(252, 165)
        Me.SkyDarkCheck10.Name = "SkyDarkCheck10"
        Me.SkyDarkCheck10.Size = New System.Drawing.Size(94, 18)
        Me.SkyDarkCheck10.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck10.TabIndex = 37
        Me.SkyDarkCheck10.Text = "In-Strings"
        '
        'SkyDarkButton5
        '
        Me.SkyDarkButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkyDarkButton5.Location = New System.Drawing.Point(650, 100)
        Me.SkyDarkButton5.Name = "SkyDarkButton5"
        Me.SkyDarkButton5.Size = New System.Drawing.Size(113, 23)
        Me.SkyDarkButton5.TabIndex = 31
        Me.SkyDarkButton5.Text = "Clear"
        '
        'SkyDarkCheck9
        '
        Me.SkyDarkCheck9.Checked = False
        Me.SkyDarkCheck9.Location = New System.Drawing.Point(457, 165)
        Me.SkyDarkCheck9.Name = "SkyDarkCheck9"
        Me.SkyDarkCheck9.Size = New System.Drawing.Size(49, 18)
        Me.SkyDarkCheck9.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck9.TabIndex = 28
        Me.SkyDarkCheck9.Text = ".*"
        '
        'SkyDarkCheck8
        '
        Me.SkyDarkCheck8.Checked = False
        Me.SkyDarkCheck8.Location = New System.Drawing.Point(252, 189)
        Me.SkyDarkCheck8.Name = "SkyDarkCheck8"
        Me.SkyDarkCheck8.Size = New System.Drawing.Size(88, 18)
        Me.SkyDarkCheck8.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck8.TabIndex = 25
        Me.SkyDarkCheck8.Text = "a-zA-Z0-9"
        '
        'SkyDarkCheck7
        '
        Me.SkyDarkCheck7.Checked = False
        Me.SkyDarkCheck7.Location = New System.Drawing.Point(165, 189)
        Me.SkyDarkCheck7.Name = "SkyDarkCheck7"
        Me.SkyDarkCheck7.Size = New System.Drawing.Size(77, 18)
        Me.SkyDarkCheck7.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck7.TabIndex = 24
        Me.SkyDarkCheck7.Text = "0-9"
        '
        'SkyDarkCheck6
        '
        Me.SkyDarkCheck6.Checked = False
        Me.SkyDarkCheck6.Location = New System.Drawing.Point(95, 189)
        Me.SkyDarkCheck6.Name = "SkyDarkCheck6"
        Me.SkyDarkCheck6.Size = New System.Drawing.Size(77, 18)
        Me.SkyDarkCheck6.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck6.TabIndex = 23
        Me.SkyDarkCheck6.Text = "A-Z"
        '
        'SkyDarkCheck5
        '
        Me.SkyDarkCheck5.Checked = False
        Me.SkyDarkCheck5.Location = New System.Drawing.Point(13, 189)
        Me.SkyDarkCheck5.Name = "SkyDarkCheck5"
        Me.SkyDarkCheck5.Size = New System.Drawing.Size(77, 18)
        Me.SkyDarkCheck5.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck5.TabIndex = 22
        Me.SkyDarkCheck5.Text = "a-z"
        '
        'SkyDarkCheck4
        '
        Me.SkyDarkCheck4.Checked = False
        Me.SkyDarkCheck4.Location = New System.Drawing.Point(352, 165)
        Me.SkyDarkCheck4.Name = "SkyDarkCheck4"
        Me.SkyDarkCheck4.Size = New System.Drawing.Size(55, 18)
        Me.SkyDarkCheck4.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck4.TabIndex = 21
        Me.SkyDarkCheck4.Text = "IP's"
        '
        'SkyDarkCheck3
        '
        Me.SkyDarkCheck3.Checked = False
        Me.SkyDarkCheck3.Location = New System.Drawing.Point(165, 165)
        Me.SkyDarkCheck3.Name = "SkyDarkCheck3"
        Me.SkyDarkCheck3.Size = New System.Drawing.Size(81, 18)
        Me.SkyDarkCheck3.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck3.TabIndex = 20
        Me.SkyDarkCheck3.Text = "Strings"
        '
        'SkyDarkCheck2
        '
        Me.SkyDarkCheck2.Checked = False
        Me.SkyDarkCheck2.Location = New System.Drawing.Point(95, 165)
        Me.SkyDarkCheck2.Name = "SkyDarkCheck2"
        Me.SkyDarkCheck2.Size = New System.Drawing.Size(77, 18)
        Me.SkyDarkCheck2.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck2.TabIndex = 19
        Me.SkyDarkCheck2.Text = "Url's"
        '
        'SkyDarkCheck1
        '
        Me.SkyDarkCheck1.Checked = False
        Me.SkyDarkCheck1.Location = New System.Drawing.Point(12, 165)
        Me.SkyDarkCheck1.Name = "SkyDarkCheck1"
        Me.SkyDarkCheck1.Size = New System.Drawing.Size(114, 18)
        Me.SkyDarkCheck1.State = WindowsApplication1.SkyDarkCheck.MouseState.None
        Me.SkyDarkCheck1.TabIndex = 18
        Me.SkyDarkCheck1.Text = "Pictures"
        '
        'SkyDarkButton4
        '
        Me.SkyDarkButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkyDarkButton4.Location = New System.Drawing.Point(168, 37)
        Me.SkyDarkButton4.Name = "SkyDarkButton4"
        Me.SkyDarkButton4.Size = New System.Drawing.Size(198, 28)
        Me.SkyDarkButton4.TabIndex = 15
        Me.SkyDarkButton4.Text = "Save"
        '
        'SkyDarkButton3
        '
        Me.SkyDarkButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkyDarkButton3.Location = New System.Drawing.Point(372, 37)
        Me.SkyDarkButton3.Name = "SkyDarkButton3"
        Me.SkyDarkButton3.Size = New System.Drawing.Size(204, 27)
        Me.SkyDarkButton3.TabIndex = 12
        Me.SkyDarkButton3.Text = "Notepad"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label2.Location = New System.Drawing.Point(171, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "RegEx:"
        '
        'SkyDarkButton2
        '
        Me.SkyDarkButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkyDarkButton2.Location = New System.Drawing.Point(582, 37)
        Me.SkyDarkButton2.Name = "SkyDarkButton2"
        Me.SkyDarkButton2.Size = New System.Drawing.Size(181, 27)
        Me.SkyDarkButton2.TabIndex = 9
        Me.SkyDarkButton2.Text = "Commands"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SkyBlue
        Me.Label1.Location = New System.Drawing.Point(162, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Website:"
        '
        'SkyDarkButton1
        '
        Me.SkyDarkButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SkyDarkButton1.Location = New System.Drawing.Point(168, 129)
        Me.SkyDarkButton1.Name = "SkyDarkButton1"
        Me.SkyDarkButton1.Size = New System.Drawing.Size(595, 28)
        Me.SkyDarkButton1.TabIndex = 8
        Me.SkyDarkButton1.Text = "Test RegEx"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.SkyBlue
        Me.TextBox1.Location = New System.Drawing.Point(227, 71)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(420, 22)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "http://free-proxy-list.net/"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.SkyBlue
        Me.TextBox2.Location = New System.Drawing.Point(227, 100)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(420, 22)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = "[\d.]{7,13}"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.SkyBlue
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(13, 212)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(750, 394)
        Me.ListBox1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(777, 666)
        Me.Controls.Add(Me.SkyDarkForm1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RegEx Hunter 2014 - By Alex Carter www.blog.example"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SkyDarkForm1.ResumeLayout(False)
        Me.SkyDarkForm1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SkyDarkForm1 As WindowsApplication1.SkyDarkForm
    Friend WithEvents SkyDarkButton2 As WindowsApplication1.SkyDarkButton
    Friend WithEvents SkyDarkButton1 As WindowsApplication1.SkyDarkButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents SkyDarkButton3 As WindowsApplication1.SkyDarkButton
    Friend WithEvents SkyDarkButton4 As WindowsApplication1.SkyDarkButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SkyDarkCheck5 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkCheck4 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkCheck3 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkCheck2 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkCheck1 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkCheck8 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkCheck7 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkCheck6 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkCheck9 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkButton5 As WindowsApplication1.SkyDarkButton
    Friend WithEvents SkyDarkCheck10 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkCheck11 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SkyDarkCheck12 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkCheck13 As WindowsApplication1.SkyDarkCheck
    Friend WithEvents SkyDarkButton6 As WindowsApplication1.SkyDarkButton
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer

End Class
