Option Strict On
Option Explicit On

''' <summary>
''' Each shape is drawn straight onto pnlGraphicsDisplay when its item is clicked. Nothing is
''' stored, so a repaint of the panel erases it.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Private Sub mnuGraphicsRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphicsRectangle.Click
        'This example illustrates rectangle drawing in Visual Basic.

        ' Declare variables
        Dim g As Graphics
        ' Coordinates are relative to the panel. The 250 by 250 outline starting at (25, 25)
        ' ends at 275, leaving a 25 pixel margin on the 300 pixel panel.
        Dim p As Pen

        ' Set up Graphics to use pnlGraphicsDisplay
        g = pnlGraphicsDisplay.CreateGraphics()

        ' Set up Pen using color Red
        p = New Pen(Color.Red)

        ' Draw Rectangle using g[raphics], p[en], and coordinates
        g.DrawRectangle(p, 25, 25, 250, 250)
        p.Dispose()
        g.Dispose()

    End Sub

    ''' <summary>
    ''' Filling with the panel's own BackColor makes the cleared area match the untouched
    ''' background.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' This example describes how clearing all graphics objects
        ' from the graphics window can be done in Visual Basic.
        Dim g As Graphics

        ' Set up Graphics to use pnlGraphicsDisplay
        g = pnlGraphicsDisplay.CreateGraphics()

        ' Clear all graphics from pnlGraphicsDisplay 
        g.Clear(pnlGraphicsDisplay.BackColor)
        g.Dispose()

    End Sub

    Private Sub mnuGraphicsCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphicsCircle.Click
        ' Draw a circle for Visual Basic
        Dim g As Graphics
        ' Equal width and height make the ellipse a circle: diameter 100, box corner (20, 10),
        ' so its center is (70, 60).
        Dim b As SolidBrush

        ' Set up Graphics to use pnlGraphicsDisplay
        g = pnlGraphicsDisplay.CreateGraphics()

        ' Set up SolidBrush using a color
        b = New SolidBrush(Color.Blue)

        ' Draw Circle using g[raphics], b[rush], and coordinates
        g.FillEllipse(b, 20, 10, 100, 100)
        b.Dispose()
        g.Dispose()

    End Sub

    Private Sub mnuGraphicsPolygon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphicsPolygon.Click
        ' This example describes how to work with polygons
        ' in Visual Basic.
        Dim g As Graphics
        Dim b As SolidBrush
        Dim myfont As Font

        ' Set up Graphics to use pnlGraphicsDisplay
        g = pnlGraphicsDisplay.CreateGraphics()

        ' Set up SolidBrush using color Blue
        b = New SolidBrush(Color.Blue)

        ' Set up Font using type face of Times New Roman and size of 8 points
        myfont = New Font("Times New Roman", 8)

        ' Declare and set the polygon x and y coordinates 
        Dim P1 As Point = New Point(90, 55)   'P1 = (90, 55)
        Dim P2 As Point = New Point(160, 120) 'P2 = (160, 120)
        Dim P3 As Point = New Point(92, 210)  'P3 = (92, 210)
        Dim P4 As Point = New Point(30, 118)  'P4 = (30, 118)
        ' FillPolygon joins P5 back to P1 to close the shape. The array's upper bound of 4
        ' must match these five points.
        Dim P5 As Point = New Point(80, 80)   'P5 = (80, 80)

        ' Create array of the X,Y coordinates as points
        Dim curvePoints As Point() = New Point(4) {P1, P2, P3, P4, P5}

        ' Draw polygon using g[raphics] and the array curvePoints
        g.FillPolygon(b, curvePoints)

        ' Draw x, y coordinates
        g.DrawString("(90,55)", myfont, b, 80, 45)
        ' Label text is fixed and must change with the points above. Each label sits about 10
        ' pixels off its corner, e.g. (163, 110) for P2 at (160, 120).
        g.DrawString("(160,120)", myfont, b, 163, 110)
        g.DrawString("(92,210)", myfont, b, 82, 215)
        g.DrawString("(30,118)", myfont, b, 0, 98)
        g.DrawString("(80,80)", myfont, b, 40, 70)
        myfont.Dispose()
        b.Dispose()
        g.Dispose()

    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        End
    End Sub
End Class
