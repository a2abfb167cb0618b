Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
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
    Friend WithEvents ButtonDessiner As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ButtonDessiner = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ButtonDessiner
        '
        Me.ButtonDessiner.Location = New System.Drawing.Point(160, 288)
        Me.ButtonDessiner.Name = "ButtonDessiner"
        Me.ButtonDessiner.Size = New System.Drawing.Size(104, 40)
        Me.ButtonDessiner.TabIndex = 0
        Me.ButtonDessiner.Text = "Dessiner"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(448, 349)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButtonDessiner})
        Me.Name = "Form1"
        Me.Text = "Dessins"
        Me.ResumeLayout(False)

    End Sub

End Class
