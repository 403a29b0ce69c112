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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PomocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WpiszCyfreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KosztProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenaOrginaluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JednaKopiaNaCDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USDToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SantanderBankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(354, 75)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(239, 322)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(133, 101)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(133, 359)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(133, 168)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Kelvin"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(133, 227)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Farenheit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(133, 290)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Reaumur"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(239, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 29)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "C"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(239, 350)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 29)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Answer"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PomocToolStripMenuItem, Me.KosztProgramuToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(638, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'PomocToolStripMenuItem
        '
        Me.PomocToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WpiszCyfreToolStripMenuItem})
        Me.PomocToolStripMenuItem.Name = "PomocToolStripMenuItem"
        Me.PomocToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.PomocToolStripMenuItem.Text = "Help You"
        '
        'WpiszCyfreToolStripMenuItem
        '
        Me.WpiszCyfreToolStripMenuItem.Name = "WpiszCyfreToolStripMenuItem"
        Me.WpiszCyfreToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.WpiszCyfreToolStripMenuItem.Text = "Write Digit"
        '
        'KosztProgramuToolStripMenuItem
        '
        Me.KosztProgramuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CenaOrginaluToolStripMenuItem, Me.JednaKopiaNaCDToolStripMenuItem, Me.ToolStripSeparator1, Me.SantanderBankToolStripMenuItem})
        Me.KosztProgramuToolStripMenuItem.Name = "KosztProgramuToolStripMenuItem"
        Me.KosztProgramuToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.KosztProgramuToolStripMenuItem.Text = "Price "
        '
        'CenaOrginaluToolStripMenuItem
        '
        Me.CenaOrginaluToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USDToolStripMenuItem})
        Me.CenaOrginaluToolStripMenuItem.Name = "CenaOrginaluToolStripMenuItem"
        Me.CenaOrginaluToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CenaOrginaluToolStripMenuItem.Text = "Price Original"
        '
        'USDToolStripMenuItem
        '
        Me.USDToolStripMenuItem.Name = "USDToolStripMenuItem"
        Me.USDToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.USDToolStripMenuItem.Text = "0,00 USD"
        '
        'JednaKopiaNaCDToolStripMenuItem
        '
        Me.JednaKopiaNaCDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USDToolStripMenuItem1})
        Me.JednaKopiaNaCDToolStripMenuItem.Name = "JednaKopiaNaCDToolStripMenuItem"
        Me.JednaKopiaNaCDToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.JednaKopiaNaCDToolStripMenuItem.Text = "One Copy in CD"
        '
        'USDToolStripMenuItem1
        '
        Me.USDToolStripMenuItem1.Name = "USDToolStripMenuItem1"
        Me.USDToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.USDToolStripMenuItem1.Text = "0,02 USD"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'SantanderBankToolStripMenuItem
        '
        Me.SantanderBankToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.SantanderBankToolStripMenuItem.Name = "SantanderBankToolStripMenuItem"
        Me.SantanderBankToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SantanderBankToolStripMenuItem.Text = "Santander Bank PL"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem2.Text = "00123456789012345678901234"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(638, 413)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Temperatura"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents PomocToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WpiszCyfreToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KosztProgramuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CenaOrginaluToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents USDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents JednaKopiaNaCDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents USDToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents SantanderBankToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
End Class
