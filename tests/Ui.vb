<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: pumps the forms' message loop, and notes and closes each message box that opens.
''' </summary>
Module Ui

    ''' <summary>
    ''' Captions of the message boxes closed since the last Watch, in order.
    ''' </summary>
    Public Captions As New List(Of String)
    Private WithEvents Closer As Timer

    ''' <summary>
    ''' Starts closing message boxes on this thread, and clears Captions.
    ''' </summary>
    Public Sub Watch()
        Captions.Clear()
        Closer = New Timer()
        Closer.Interval = 50
        Closer.Start()
    End Sub

    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        Dim frm As Form
        For Each frm In Application.OpenForms.Cast(Of Form)().ToArray()
            If frm.Modal Then
                Captions.Add(frm.Text)
                frm.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs the message loop until Done is true, for at most Seconds.
    ''' </summary>
    Public Sub Pump(ByVal Done As Func(Of Boolean), Optional ByVal Seconds As Integer = 40)
        Dim Limit As Date = Now.AddSeconds(Seconds)
        Do Until Done() OrElse Now > Limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' The control named Name on frm.
    ''' </summary>
    Public Function Find(ByVal frm As Form, ByVal Name As String) As Control
        Return frm.Controls.Find(Name, True).Single()
    End Function

    ''' <summary>
    ''' Opens an exercise form set for a Piece of Cake round cut to 10 s: 3 cases of 3 items.
    ''' </summary>
    Public Function Start(Of T As {Form, New})() As T
        Dim frm As New T
        frm.Show()
        Watch()
        CType(Find(frm, "PieceOfCake_rb"), RadioButton).Checked = True
        CType(Find(frm, "sec10_rb"), RadioButton).Checked = True
        Return frm
    End Function

    ''' <summary>
    ''' Plays a round of an exercise form: Begin, then the countdown to zero. Returns what Read
    ''' gives for each item, read as Drawer, the form's Timer2, draws it.
    ''' </summary>
    Public Function PlayRound(ByVal frm As Form, ByVal Drawer As Timers.Timer, ByVal Read As Func(Of String)) As List(Of String)
        Dim Shown As New List(Of String)
        Dim Draw As Timers.ElapsedEventHandler = Sub() Shown.Add(Read())
        AddHandler Drawer.Elapsed, Draw
        CType(Find(frm, "Begin_btn"), Button).PerformClick()
        Shown.Add(Read())
        Pump(Function() Find(frm, "Validate_btn").Enabled)
        RemoveHandler Drawer.Elapsed, Draw
        Return Shown
    End Function

End Module
