Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test as the program runs: on a thread of its own, so Form1 and the other default forms
''' are new, in a new current folder that holds a database made from bratavo.sql and auto.db.
''' </summary>
Module Ui
    ''' <summary>The program's default forms on this thread, as My.Forms gives them to Form1.</summary>
    Public ReadOnly Property App As Asset_Manager.My.MyProject.MyForms
        Get
            Return Asset_Manager.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Main As Asset_Manager.Form1
        Get
            Return App.Form1
        End Get
    End Property

    Public Sub Run(ByVal test As Action)
        Dim here As String = AppDomain.CurrentDomain.BaseDirectory
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(here, "auto.db"), Path.Combine(folder, "auto.db"))
        Directory.SetCurrentDirectory(folder)
        Sql(File.ReadAllText(Path.Combine(here, "bratavo.sql")))
        Dim failure As Exception = Nothing
        ' An exception in a window's handler goes to ThreadException, not to the test: it fails the test too.
        Dim onError As ThreadExceptionEventHandler = Sub(sender, e) failure = If(failure, e.Exception)
        Dim thread As New Thread(Sub()
                                     AddHandler Application.ThreadException, onError
                                     Try
                                         Main.Show()
                                         test()
                                     Catch ex As Exception
                                         failure = If(failure, ex)
                                     Finally
                                         RemoveHandler Application.ThreadException, onError
                                         For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             form.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        Directory.SetCurrentDirectory(here)
        Directory.Delete(folder, True)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Runs SQL on the current folder's bratavo.ddb and returns the first value.</summary>
    Public Function Sql(ByVal text As String) As Object
        Using connection As New SqliteConnection("Data Source=bratavo.ddb")
            connection.Open()
            Return New SqliteCommand(text, connection).ExecuteScalar()
        End Using
    End Function

    ''' <summary>File → Login with these, OK; returns the message it gave, or Nothing.</summary>
    Public Function LogIn(ByVal user As String, ByVal password As String) As String
        Main.LoginToolStripMenuItem.PerformClick()
        App.LoginBox.UsernameTextBox.Text = user
        App.LoginBox.PasswordTextBox.Text = password
        Return Answer(Sub() App.LoginBox.OK.PerformClick())
    End Function

    ''' <summary>
    ''' Runs the action, answering each window it opens modally: a message box with OK, a file dialog
    ''' with the named button. Returns the message boxes' texts, one a line, or Nothing if none opened.
    ''' </summary>
    Public Function Answer(ByVal action As Action, Optional ByVal buttonText As String = Nothing) As String
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim box As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f))
                                   If box Is Nothing Then Return
                                   Dim field As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   If field IsNot Nothing Then
                                       answered.Add(box)
                                       texts.Add(CStr(field.GetValue(box)))
                                       box.DialogResult = DialogResult.OK
                                   Else
                                       Find(Of Button)(box, buttonText).PerformClick()
                                   End If
                               End Sub
        timer.Start()
        action()
        timer.Stop()
        Return If(texts.Count = 0, Nothing, String.Join(vbLf, texts))
    End Function

    ''' <summary>The control of that type and text (ampersands aside) anywhere inside the parent.</summary>
    Public Function Find(Of T As Control)(ByVal parent As Control, ByVal text As String) As T
        For Each child As Control In parent.Controls
            If TypeOf child Is T AndAlso child.Text.Replace("&", "") = text Then Return CType(child, T)
            Dim found As T = Find(Of T)(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Each row of the grid as its cells' values joined by "|".</summary>
    Public Function Cells(ByVal grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
    End Function

    ''' <summary>The window, menu entry or control of that name, as My.Forms or the designer declares it.</summary>
    Public Function Member(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(owner), T)
    End Function
End Module
