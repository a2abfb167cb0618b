Option Strict Off
Option Explicit On

Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim dessiner As Boolean = False

    Private Sub ButtonDessiner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDessiner.Click
        dessiner = True
        Me.Invalidate()
    End Sub

    ' Code pour le dessin
    Private Sub doDessiner()
        ' Paints before the first button click draw nothing; after it the flag stays True, so
        ' every repaint draws again.
        If Not dessiner Then
            Return
        End If

        Dim gr As Graphics = Me.CreateGraphics

        ' Faire des transformations sur les même données
        ' Opérations Affines: Rotation, Translation et Échelle
        ' ou peut utiliser une matrice de transformation.
        gr.RotateTransform(-10)
        ' Each transform is prepended, so points are translated first, then scaled, then rotated:
        ' an x of 50 becomes 75, then 150, before the -10 degree rotation.
        gr.ScaleTransform(2, 2)
        gr.TranslateTransform(25, -50)

        ' Dessine une ellipse
        Dim crayon As New Pen(Color.Red)
        gr.DrawEllipse(crayon, 50, 50, 75, 45)

        'Colorie un rectangle
        Dim pinceau As New SolidBrush(Color.Blue)
        gr.FillRectangle(pinceau, 170, 50, 65, 85)

        'Affiche du texte dans une police particulière
        Dim police As New Font("Times", 25)
        gr.DrawString("Cours PRO-1024.", police, pinceau, 25, 150)

        ' Libère les resources
        police.Dispose()
        pinceau.Dispose()
        crayon.Dispose()
        gr.Dispose()
    End Sub

    ' Redessine la forme lorsque nécessaire:
    ' (Windows Redraw, etc.)
    ' Ou quand nous invalidons la forme.
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        doDessiner()
    End Sub

End Class
