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
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.SkyBlue
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Items.AddRange(New Object() {"img src.* - Pictures: ""img src"" and the rest of the line", "href.* - Url's: ""href"" and the rest of the line", "<.*> - Strings: from the first ""<"" to the last "">"" on a line", ">.*< - In-Strings: from the first "">"" to the last ""<"" on a line", "[\d.]{7,12} - IP's: 7 to 12 digits and dots", "[a-z] - a-z: one lowercase letter", "[A-Z] - A-Z: one uppercase letter", "[0-9] - 0-9: one digit", "[a-zA-Z0-9] - a-zA-Z0-9: one letter or digit", "[a-z]{2,5} - 2 to 5 lowercase letters", "[0-9]{2,5} - 2 to 5 digits", ".* - Wildcard: any text up to the line end", "| - or: the pattern before it or the one after it", "", ". - any character but a line break", "* - the item before it 0 or more times", "+ - the item before it 1 or more times", "? - the item before it 0 or 1 time", "^ - the start of the text", "$ - the end of the text", "\d - a digit", "\w - a letter, digit or underscore", "\s - a space, tab or line break", "[ ] - one of the characters inside", "{ } - a count: {n}, {n,} or {n,m} times", "( ) - a group"})
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(484, 411)
        Me.ListBox1.TabIndex = 0
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(484, 411)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "Form2"
        Me.Text = "Commands"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
