Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports MySql.Data.MySqlClient

' Windows Forms tests share one display and one UI thread, so they must not run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one thread with a message loop, like the program's own UI thread: the
''' default form instances of My.Forms belong to the thread that made them.
''' </summary>
Module Ui
    Private ReadOnly marshal As Control = StartThread()

    Private Function StartThread() As Control
        Dim ready As New ManualResetEvent(False)
        Dim made As Control = Nothing
        Dim uiThread As New Thread(Sub()
                                       made = New Control()
                                       made.CreateControl()
                                       ready.Set()
                                       Application.Run()
                                   End Sub)
        uiThread.IsBackground = True
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.Start()
        ready.WaitOne()
        Return made
    End Function

    ''' <summary>Runs the action on the UI thread and rethrows what it threw.</summary>
    Sub Run(action As Action)
        Dim failure As Exception = Nothing
        marshal.Invoke(Sub()
                           Try
                               action()
                           Catch ex As Exception
                               failure = ex
                           End Try
                       End Sub)
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The program's default form instances (My.Forms) on the UI thread.</summary>
    ReadOnly Property Forms As Library_Project.My.MyProject.MyForms
        Get
            Return Library_Project.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Clicks the button as a user would; returns the texts of the message boxes shown.</summary>
    Function Click(button As Button) As List(Of String)
        Return Messages(AddressOf button.PerformClick)
    End Function

    ''' <summary>
    ''' Runs the action, closes each message box that it shows and returns their texts. A Windows
    ''' Forms timer ticks inside the message box's modal loop.
    ''' </summary>
    Function Messages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                    box.Close()
                Next
            End Sub
        closer.Start()
        action()
        closer.Dispose()
        Return texts
    End Function

    ''' <summary>Runs SQL with values @p0, @p1, … on the database the forms use; returns the rows.</summary>
    Function Sql(text As String, ParamArray values() As Object) As DataTable
        Using conn As New MySqlConnection("server=localhost;database=test;uid=root;password=;SSL Mode=None")
            Dim cmd As New MySqlCommand(text, conn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim rows As New DataTable()
            conn.Open()
            rows.Load(cmd.ExecuteReader())
            Return rows
        End Using
    End Function

    ''' <summary>A key no earlier run has used, so each test puts in rows of its own.</summary>
    Function NewKey() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function
End Module
