Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread; without it, COM-based
    ''' features such as the clipboard, drag and drop and common dialogs can fail.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Run blocks in the message loop until this form closes, and then the process exits.
        System.Windows.Forms.Application.Run(New Form1)
    End Sub
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed members are only released when called from Dispose, because during finalization
        ' the objects they refer to may already be collected.
        If disposing Then
            ' components stays Nothing when the designer adds no component that needs disposing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths so the window handle and child controls are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
