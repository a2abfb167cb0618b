Imports System.Reflection

''' <summary>
''' MsgBox and InputBox are modal: while a test's action runs, a WinForms timer closes each one
''' that opens, answers an InputBox with the next given text (Nothing clicks Cancel), clicks
''' the button of a message box whose text is the next answer, and hands any other modal form
''' to onForm. Returns the texts shown. Each form is handled from the message queue, so that the
''' timer also reaches a modal box that the handling itself opens.
''' </summary>
Friend Module Dialogs

    Function Run(action As Action, ParamArray answers() As String) As List(Of String)
        Return RunWith(action, Nothing, answers)
    End Function

    Function RunWith(action As Action, onForm As Action(Of Form), ParamArray answers() As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim handled As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Modal OrElse Not f.Visible OrElse Not handled.Add(f) Then Continue For
                    f.BeginInvoke(New MethodInvoker(
                        Sub()
                            If f.IsDisposed OrElse Not f.Visible Then Return
                            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                            If text IsNot Nothing Then
                                shown.Add(CStr(text.GetValue(f)))
                                Dim button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) pending.Count > 0 AndAlso b.Text.Replace("&", "") = pending.Peek())
                                If button IsNot Nothing Then pending.Dequeue() : button.PerformClick() Else f.Close()
                            ElseIf f.GetType() Is GetType(Form) AndAlso f.Controls.OfType(Of TextBox)().Count = 1 Then
                                shown.Add(f.Controls.OfType(Of Label)().First().Text)
                                Dim answer = If(pending.Count > 0, pending.Dequeue(), Nothing)
                                If answer Is Nothing Then
                                    f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick()
                                Else
                                    f.Controls.OfType(Of TextBox)().First().Text = answer
                                    f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                End If
                            ElseIf onForm IsNot Nothing Then
                                onForm(f)
                            End If
                        End Sub))
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return shown
    End Function

    ''' <summary>Copies the given files (paths from the root of the set) into a new temporary
    ''' folder and makes it the current one.</summary>
    Function InFreshFolder(ParamArray files() As String) As String
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(root, "FrontEnd.sln"))
            root = IO.Path.GetDirectoryName(root.TrimEnd(IO.Path.DirectorySeparatorChar))
        Loop
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        For Each file In files
            IO.File.Copy(IO.Path.Combine(root, file), IO.Path.Combine(folder, IO.Path.GetFileName(file)))
        Next
        IO.Directory.SetCurrentDirectory(folder)
        Return folder
    End Function

    ''' <summary>Shows the form, lets it paint, and returns the screen pixels of the control.</summary>
    Function Grab(control As Control) As Bitmap
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
        Dim area = control.RectangleToScreen(control.ClientRectangle)
        Dim bmp As New Bitmap(area.Width, area.Height)
        Using g = Graphics.FromImage(bmp)
            g.CopyFromScreen(area.Location, Point.Empty, area.Size)
        End Using
        Return bmp
    End Function

    Function CountColor(bmp As Bitmap, color As Color) As Integer
        Dim n = 0
        For x = 0 To bmp.Width - 1
            For y = 0 To bmp.Height - 1
                If bmp.GetPixel(x, y).ToArgb() = color.ToArgb() Then n += 1
            Next
        Next
        Return n
    End Function

    ''' <summary>Runs SQL on a SQLite database file of the current folder; returns the first value.</summary>
    Function Sql(file As String, text As String) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(text, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
