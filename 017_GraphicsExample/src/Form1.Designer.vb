Option Strict On
Option Explicit On

Partial Class Form1
    Inherits System.Windows.Forms.Form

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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents pnlGraphicsDisplay As System.Windows.Forms.Panel
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGraphics As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGraphicsCircle As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGraphicsRectangle As System.Windows.Forms.MenuItem
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents mnuGraphicsPolygon As System.Windows.Forms.MenuItem
    Private Sub InitializeComponent()
        Me.pnlGraphicsDisplay = New System.Windows.Forms.Panel
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFileExit = New System.Windows.Forms.MenuItem
        Me.mnuGraphics = New System.Windows.Forms.MenuItem
        Me.mnuGraphicsRectangle = New System.Windows.Forms.MenuItem
        Me.mnuGraphicsCircle = New System.Windows.Forms.MenuItem
        Me.mnuGraphicsPolygon = New System.Windows.Forms.MenuItem
        Me.btnClear = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'pnlGraphicsDisplay
        '
        Me.pnlGraphicsDisplay.BackColor = System.Drawing.SystemColors.Window
        Me.pnlGraphicsDisplay.Location = New System.Drawing.Point(16, 16)
        Me.pnlGraphicsDisplay.Name = "pnlGraphicsDisplay"
        Me.pnlGraphicsDisplay.Size = New System.Drawing.Size(300, 300)
        Me.pnlGraphicsDisplay.TabIndex = 0
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuGraphics})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileExit})
        Me.mnuFile.Text = "File"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Index = 0
        Me.mnuFileExit.Text = "Exit"
        '
        'mnuGraphics
        '
        Me.mnuGraphics.Index = 1
        Me.mnuGraphics.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuGraphicsRectangle, Me.mnuGraphicsCircle, Me.mnuGraphicsPolygon})
        Me.mnuGraphics.Text = "Graphics"
        '
        'mnuGraphicsRectangle
        '
        Me.mnuGraphicsRectangle.Index = 0
        Me.mnuGraphicsRectangle.Text = "Rectangle"
        '
        'mnuGraphicsCircle
        '
        Me.mnuGraphicsCircle.Index = 1
        Me.mnuGraphicsCircle.Text = "Circle"
        '
        'mnuGraphicsPolygon
        '
        Me.mnuGraphicsPolygon.Index = 2
        Me.mnuGraphicsPolygon.Text = "Polygon"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(40, 328)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(256, 32)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "Clear"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(336, 378)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnClear, Me.pnlGraphicsDisplay})
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "Graphics"
        Me.ResumeLayout(False)

    End Sub

End Class
