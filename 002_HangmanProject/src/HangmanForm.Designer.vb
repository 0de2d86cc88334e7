Option Strict On
Option Explicit On

Partial Class HangmanForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.Container

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents WLabel As System.Windows.Forms.Label
    Friend WithEvents YLabel As System.Windows.Forms.Label
    Friend WithEvents NLabel As System.Windows.Forms.Label
    Friend WithEvents QLabel As System.Windows.Forms.Label
    Friend WithEvents GLabel As System.Windows.Forms.Label
    Friend WithEvents ELabel As System.Windows.Forms.Label
    Friend WithEvents ULabel As System.Windows.Forms.Label
    Friend WithEvents FileMenuTitle As System.Windows.Forms.MenuItem
    Friend WithEvents JLabel As System.Windows.Forms.Label
    Friend WithEvents KLabel As System.Windows.Forms.Label
    Friend WithEvents HLabel As System.Windows.Forms.Label
    Friend WithEvents ALabel As System.Windows.Forms.Label
    Friend WithEvents FLabel As System.Windows.Forms.Label
    Friend WithEvents HangmanMainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents FileNewMenuItem As MenuItem
    Friend WithEvents SLabel As Label
    Friend WithEvents MsgLabel As System.Windows.Forms.Label
    Friend WithEvents DLabel As System.Windows.Forms.Label
    Friend WithEvents FileExitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents IncorrectGuessLabel As System.Windows.Forms.Label
    Friend WithEvents IdIncorrectGuessLabel As System.Windows.Forms.Label
    Friend WithEvents CLabel As System.Windows.Forms.Label
    Friend WithEvents FileSeparator As System.Windows.Forms.MenuItem
    Friend WithEvents IdWordLabel As System.Windows.Forms.Label
    Friend WithEvents PLabel As System.Windows.Forms.Label
    Friend WithEvents BLabel As System.Windows.Forms.Label
    Friend WithEvents WordLabel As System.Windows.Forms.Label
    Friend WithEvents VLabel As System.Windows.Forms.Label
    Friend WithEvents LLabel As System.Windows.Forms.Label
    Friend WithEvents ZLabel As System.Windows.Forms.Label
    Friend WithEvents XLabel As System.Windows.Forms.Label
    Friend WithEvents RLabel As System.Windows.Forms.Label
    Friend WithEvents TLabel As System.Windows.Forms.Label
    Friend WithEvents MLabel As System.Windows.Forms.Label
    Friend WithEvents ILabel As System.Windows.Forms.Label
    Friend WithEvents OLabel As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.SLabel = New System.Windows.Forms.Label()
        Me.JLabel = New System.Windows.Forms.Label()
        Me.FLabel = New System.Windows.Forms.Label()
        Me.ZLabel = New System.Windows.Forms.Label()
        Me.VLabel = New System.Windows.Forms.Label()
        Me.LLabel = New System.Windows.Forms.Label()
        Me.MLabel = New System.Windows.Forms.Label()
        Me.IncorrectGuessLabel = New System.Windows.Forms.Label()
        Me.KLabel = New System.Windows.Forms.Label()
        Me.ALabel = New System.Windows.Forms.Label()
        Me.IdIncorrectGuessLabel = New System.Windows.Forms.Label()
        Me.PLabel = New System.Windows.Forms.Label()
        Me.IdWordLabel = New System.Windows.Forms.Label()
        Me.WLabel = New System.Windows.Forms.Label()
        Me.OLabel = New System.Windows.Forms.Label()
        Me.NLabel = New System.Windows.Forms.Label()
        Me.YLabel = New System.Windows.Forms.Label()
        Me.BLabel = New System.Windows.Forms.Label()
        Me.WordLabel = New System.Windows.Forms.Label()
        Me.RLabel = New System.Windows.Forms.Label()
        Me.QLabel = New System.Windows.Forms.Label()
        Me.GLabel = New System.Windows.Forms.Label()
        Me.HLabel = New System.Windows.Forms.Label()
        Me.DLabel = New System.Windows.Forms.Label()
        Me.ILabel = New System.Windows.Forms.Label()
        Me.ELabel = New System.Windows.Forms.Label()
        Me.XLabel = New System.Windows.Forms.Label()
        Me.TLabel = New System.Windows.Forms.Label()
        Me.CLabel = New System.Windows.Forms.Label()
        Me.ULabel = New System.Windows.Forms.Label()
        Me.MsgLabel = New System.Windows.Forms.Label()
        Me.HangmanMainMenu = New System.Windows.Forms.MainMenu()
        Me.FileMenuTitle = New System.Windows.Forms.MenuItem()
        Me.FileNewMenuItem = New System.Windows.Forms.MenuItem()
        Me.FileExitMenuItem = New System.Windows.Forms.MenuItem()
        Me.FileSeparator = New System.Windows.Forms.MenuItem()
        Me.SuspendLayout()
        '
        'SLabel
        '
        Me.SLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SLabel.Location = New System.Drawing.Point(144, 176)
        Me.SLabel.Name = "SLabel"
        Me.SLabel.Size = New System.Drawing.Size(16, 23)
        Me.SLabel.TabIndex = 19
        Me.SLabel.Text = "S"
        Me.SLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SLabel.Visible = False
        '
        'JLabel
        '
        Me.JLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JLabel.Location = New System.Drawing.Point(240, 144)
        Me.JLabel.Name = "JLabel"
        Me.JLabel.Size = New System.Drawing.Size(16, 23)
        Me.JLabel.TabIndex = 10
        Me.JLabel.Text = "J"
        Me.JLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JLabel.Visible = False
        '
        'FLabel
        '
        Me.FLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLabel.Location = New System.Drawing.Point(144, 144)
        Me.FLabel.Name = "FLabel"
        Me.FLabel.Size = New System.Drawing.Size(16, 23)
        Me.FLabel.TabIndex = 6
        Me.FLabel.Text = "F"
        Me.FLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FLabel.Visible = False
        '
        'ZLabel
        '
        Me.ZLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZLabel.Location = New System.Drawing.Point(312, 176)
        Me.ZLabel.Name = "ZLabel"
        Me.ZLabel.Size = New System.Drawing.Size(16, 23)
        Me.ZLabel.TabIndex = 26
        Me.ZLabel.Text = "Z"
        Me.ZLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ZLabel.Visible = False
        '
        'VLabel
        '
        Me.VLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VLabel.Location = New System.Drawing.Point(216, 176)
        Me.VLabel.Name = "VLabel"
        Me.VLabel.Size = New System.Drawing.Size(16, 23)
        Me.VLabel.TabIndex = 22
        Me.VLabel.Text = "V"
        Me.VLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VLabel.Visible = False
        '
        'LLabel
        '
        Me.LLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LLabel.Location = New System.Drawing.Point(288, 144)
        Me.LLabel.Name = "LLabel"
        Me.LLabel.Size = New System.Drawing.Size(16, 23)
        Me.LLabel.TabIndex = 12
        Me.LLabel.Text = "L"
        Me.LLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LLabel.Visible = False
        '
        'MLabel
        '
        Me.MLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MLabel.Location = New System.Drawing.Point(312, 144)
        Me.MLabel.Name = "MLabel"
        Me.MLabel.Size = New System.Drawing.Size(16, 23)
        Me.MLabel.TabIndex = 13
        Me.MLabel.Text = "M"
        Me.MLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MLabel.Visible = False
        '
        'IncorrectGuessLabel
        '
        Me.IncorrectGuessLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IncorrectGuessLabel.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncorrectGuessLabel.Location = New System.Drawing.Point(368, 33)
        Me.IncorrectGuessLabel.Name = "IncorrectGuessLabel"
        Me.IncorrectGuessLabel.Size = New System.Drawing.Size(176, 56)
        Me.IncorrectGuessLabel.TabIndex = 29
        Me.IncorrectGuessLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IncorrectGuessLabel.Visible = False
        '
        'KLabel
        '
        Me.KLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KLabel.Location = New System.Drawing.Point(264, 144)
        Me.KLabel.Name = "KLabel"
        Me.KLabel.Size = New System.Drawing.Size(16, 23)
        Me.KLabel.TabIndex = 11
        Me.KLabel.Text = "K"
        Me.KLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KLabel.Visible = False
        '
        'ALabel
        '
        Me.ALabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ALabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALabel.Location = New System.Drawing.Point(24, 144)
        Me.ALabel.Name = "ALabel"
        Me.ALabel.Size = New System.Drawing.Size(16, 23)
        Me.ALabel.TabIndex = 1
        Me.ALabel.Text = "A"
        Me.ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ALabel.Visible = False
        '
        'IdIncorrectGuessLabel
        '
        Me.IdIncorrectGuessLabel.AutoSize = True
        Me.IdIncorrectGuessLabel.Location = New System.Drawing.Point(368, 17)
        Me.IdIncorrectGuessLabel.Name = "IdIncorrectGuessLabel"
        Me.IdIncorrectGuessLabel.Size = New System.Drawing.Size(114, 16)
        Me.IdIncorrectGuessLabel.TabIndex = 28
        Me.IdIncorrectGuessLabel.Text = "Incorrect guesses:"
        Me.IdIncorrectGuessLabel.Visible = False
        '
        'PLabel
        '
        Me.PLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLabel.Location = New System.Drawing.Point(72, 176)
        Me.PLabel.Name = "PLabel"
        Me.PLabel.Size = New System.Drawing.Size(16, 23)
        Me.PLabel.TabIndex = 16
        Me.PLabel.Text = "P"
        Me.PLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PLabel.Visible = False
        '
        'IdWordLabel
        '
        Me.IdWordLabel.AutoSize = True
        Me.IdWordLabel.Location = New System.Drawing.Point(24, 17)
        Me.IdWordLabel.Name = "IdWordLabel"
        Me.IdWordLabel.Size = New System.Drawing.Size(80, 16)
        Me.IdWordLabel.TabIndex = 30
        Me.IdWordLabel.Text = "Secret word:"
        Me.IdWordLabel.Visible = False
        '
        'WLabel
        '
        Me.WLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WLabel.Location = New System.Drawing.Point(240, 176)
        Me.WLabel.Name = "WLabel"
        Me.WLabel.Size = New System.Drawing.Size(16, 23)
        Me.WLabel.TabIndex = 23
        Me.WLabel.Text = "W"
        Me.WLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WLabel.Visible = False
        '
        'OLabel
        '
        Me.OLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OLabel.Location = New System.Drawing.Point(48, 176)
        Me.OLabel.Name = "OLabel"
        Me.OLabel.Size = New System.Drawing.Size(16, 23)
        Me.OLabel.TabIndex = 15
        Me.OLabel.Text = "O"
        Me.OLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OLabel.Visible = False
        '
        'NLabel
        '
        Me.NLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NLabel.Location = New System.Drawing.Point(24, 176)
        Me.NLabel.Name = "NLabel"
        Me.NLabel.Size = New System.Drawing.Size(16, 23)
        Me.NLabel.TabIndex = 14
        Me.NLabel.Text = "N"
        Me.NLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NLabel.Visible = False
        '
        'YLabel
        '
        Me.YLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YLabel.Location = New System.Drawing.Point(288, 176)
        Me.YLabel.Name = "YLabel"
        Me.YLabel.Size = New System.Drawing.Size(16, 23)
        Me.YLabel.TabIndex = 25
        Me.YLabel.Text = "Y"
        Me.YLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.YLabel.Visible = False
        '
        'BLabel
        '
        Me.BLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BLabel.Location = New System.Drawing.Point(48, 144)
        Me.BLabel.Name = "BLabel"
        Me.BLabel.Size = New System.Drawing.Size(16, 23)
        Me.BLabel.TabIndex = 2
        Me.BLabel.Text = "B"
        Me.BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BLabel.Visible = False
        '
        'WordLabel
        '
        Me.WordLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WordLabel.Font = New System.Drawing.Font("Tahoma", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordLabel.Location = New System.Drawing.Point(24, 33)
        Me.WordLabel.Name = "WordLabel"
        Me.WordLabel.Size = New System.Drawing.Size(304, 56)
        Me.WordLabel.TabIndex = 0
        Me.WordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WordLabel.Visible = False
        '
        'RLabel
        '
        Me.RLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RLabel.Location = New System.Drawing.Point(120, 176)
        Me.RLabel.Name = "RLabel"
        Me.RLabel.Size = New System.Drawing.Size(16, 23)
        Me.RLabel.TabIndex = 18
        Me.RLabel.Text = "R"
        Me.RLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RLabel.Visible = False
        '
        'QLabel
        '
        Me.QLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.QLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QLabel.Location = New System.Drawing.Point(96, 176)
        Me.QLabel.Name = "QLabel"
        Me.QLabel.Size = New System.Drawing.Size(16, 23)
        Me.QLabel.TabIndex = 17
        Me.QLabel.Text = "Q"
        Me.QLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.QLabel.Visible = False
        '
        'GLabel
        '
        Me.GLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLabel.Location = New System.Drawing.Point(168, 144)
        Me.GLabel.Name = "GLabel"
        Me.GLabel.Size = New System.Drawing.Size(16, 23)
        Me.GLabel.TabIndex = 7
        Me.GLabel.Text = "G"
        Me.GLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GLabel.Visible = False
        '
        'HLabel
        '
        Me.HLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HLabel.Location = New System.Drawing.Point(192, 144)
        Me.HLabel.Name = "HLabel"
        Me.HLabel.Size = New System.Drawing.Size(16, 23)
        Me.HLabel.TabIndex = 8
        Me.HLabel.Text = "H"
        Me.HLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HLabel.Visible = False
        '
        'DLabel
        '
        Me.DLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DLabel.Location = New System.Drawing.Point(96, 144)
        Me.DLabel.Name = "DLabel"
        Me.DLabel.Size = New System.Drawing.Size(16, 23)
        Me.DLabel.TabIndex = 4
        Me.DLabel.Text = "D"
        Me.DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DLabel.Visible = False
        '
        'ILabel
        '
        Me.ILabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ILabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ILabel.Location = New System.Drawing.Point(216, 144)
        Me.ILabel.Name = "ILabel"
        Me.ILabel.Size = New System.Drawing.Size(16, 23)
        Me.ILabel.TabIndex = 9
        Me.ILabel.Text = "I"
        Me.ILabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ILabel.Visible = False
        '
        'ELabel
        '
        Me.ELabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ELabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ELabel.Location = New System.Drawing.Point(120, 144)
        Me.ELabel.Name = "ELabel"
        Me.ELabel.Size = New System.Drawing.Size(16, 23)
        Me.ELabel.TabIndex = 5
        Me.ELabel.Text = "E"
        Me.ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ELabel.Visible = False
        '
        'XLabel
        '
        Me.XLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.XLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XLabel.Location = New System.Drawing.Point(264, 176)
        Me.XLabel.Name = "XLabel"
        Me.XLabel.Size = New System.Drawing.Size(16, 23)
        Me.XLabel.TabIndex = 24
        Me.XLabel.Text = "X"
        Me.XLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XLabel.Visible = False
        '
        'TLabel
        '
        Me.TLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TLabel.Location = New System.Drawing.Point(168, 176)
        Me.TLabel.Name = "TLabel"
        Me.TLabel.Size = New System.Drawing.Size(16, 23)
        Me.TLabel.TabIndex = 20
        Me.TLabel.Text = "T"
        Me.TLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TLabel.Visible = False
        '
        'CLabel
        '
        Me.CLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CLabel.Location = New System.Drawing.Point(72, 144)
        Me.CLabel.Name = "CLabel"
        Me.CLabel.Size = New System.Drawing.Size(16, 23)
        Me.CLabel.TabIndex = 3
        Me.CLabel.Text = "C"
        Me.CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CLabel.Visible = False
        '
        'ULabel
        '
        Me.ULabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ULabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ULabel.Location = New System.Drawing.Point(192, 176)
        Me.ULabel.Name = "ULabel"
        Me.ULabel.Size = New System.Drawing.Size(16, 23)
        Me.ULabel.TabIndex = 21
        Me.ULabel.Text = "U"
        Me.ULabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ULabel.Visible = False
        '
        'MsgLabel
        '
        Me.MsgLabel.AutoSize = True
        Me.MsgLabel.Location = New System.Drawing.Point(24, 120)
        Me.MsgLabel.Name = "MsgLabel"
        Me.MsgLabel.Size = New System.Drawing.Size(199, 16)
        Me.MsgLabel.TabIndex = 27
        Me.MsgLabel.Text = "Click one of the following letters:"
        Me.MsgLabel.Visible = False
        '
        'HangmanMainMenu
        '
        Me.HangmanMainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FileMenuTitle})
        '
        'FileMenuTitle
        '
        Me.FileMenuTitle.Index = 0
        Me.FileMenuTitle.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.FileNewMenuItem, Me.FileSeparator, Me.FileExitMenuItem})
        Me.FileMenuTitle.Text = "&File"
        '
        'FileNewMenuItem
        '
        Me.FileNewMenuItem.Index = 0
        Me.FileNewMenuItem.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.FileNewMenuItem.Text = "&New Game"
        '
        'FileExitMenuItem
        '
        Me.FileExitMenuItem.Index = 2
        Me.FileExitMenuItem.Text = "E&xit"
        '
        'FileSeparator
        '
        Me.FileSeparator.Index = 1
        Me.FileSeparator.Text = "-"
        '
        'HangmanForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 16)
        Me.ClientSize = New System.Drawing.Size(576, 221)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.IdWordLabel, Me.IncorrectGuessLabel, Me.IdIncorrectGuessLabel, Me.MsgLabel, Me.VLabel, Me.ZLabel, Me.XLabel, Me.RLabel, Me.MLabel, Me.ILabel, Me.OLabel, Me.TLabel, Me.LLabel, Me.BLabel, Me.PLabel, Me.CLabel, Me.DLabel, Me.HLabel, Me.ULabel, Me.YLabel, Me.WLabel, Me.NLabel, Me.QLabel, Me.GLabel, Me.ELabel, Me.JLabel, Me.KLabel, Me.ALabel, Me.FLabel, Me.SLabel, Me.WordLabel})
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Menu = Me.HangmanMainMenu
        Me.Name = "HangmanForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hangman Game"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
