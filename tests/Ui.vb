Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs a test's body on a thread of its own, as the program's UI thread: the forms' default
''' instances are kept per thread, so each test starts from newly made forms.
''' </summary>
Friend Module Ui

    Friend ReadOnly Property Forms As Global.DalreVo.My.MyProject.MyForms
        Get
            Return Global.DalreVo.My.MyProject.Forms
        End Get
    End Property

    Friend Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The main window, shown as the program shows it at start.</summary>
    Friend Function ShowMain() As Global.DalreVo.main
        Forms.main.Show()
        Return Forms.main
    End Function

    Friend Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "dalrevo-tests", Guid.NewGuid().ToString("N"))).FullName
    End Function

    ''' <summary>
    ''' Runs body and answers each modal window that it opens, message box or folder dialog, by
    ''' clicking its OK button, with a folder dialog's first folder (My Documents) chosen; returns
    ''' how many it answered.
    ''' </summary>
    Friend Function AnsweringOK(ByVal body As Action) As Integer
        Dim answered = 0
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each window In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                       Dim ok = Find(Of Button)(window, Function(b) b.Text.Replace("&", "") = "OK")
                                       If ok Is Nothing Then Continue For
                                       Dim folders = Find(Of TreeView)(window, Function(t) True)
                                       If folders IsNot Nothing Then folders.SelectedNode = folders.Nodes(0).Nodes(0)
                                       answered += 1
                                       ok.PerformClick()
                                   Next
                               End Sub
        timer.Start()
        body()
        timer.Dispose()
        Return answered
    End Function

    Private Function Find(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso match(c) Then Return c
            Dim found = Find(c, match)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>Fills the strings table from its first row: pairs of target and new string.</summary>
    Friend Sub SetRows(ByVal m As Global.DalreVo.main, ByVal ParamArray cells() As String)
        For i As Integer = 0 To cells.Length - 1
            m.StringTable.Rows(i \ 2).Cells(i Mod 2).Value = cells(i)
        Next
    End Sub
End Module
