<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: Ui.DefaultSettings>

''' <summary>
''' Runs test code on one thread that owns every form and pumps its messages, as the program's
''' own thread does, and answers the modal dialogs the code opens.
''' </summary>
Public Module Ui

    Private Invoker As Control
    Private ReadOnly Ready As New ManualResetEvent(False)
    ''' <summary>The answer given to each modal dialog that opens; Nothing leaves it open.</summary>
    Public DialogAnswer As DialogResult = DialogResult.OK
    ''' <summary>The messages of the MyDialogBoxForm dialogs answered so far.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Called with each modal dialog before it is answered.</summary>
    Public OnDialog As Action(Of Form)

    Public Sub Run(ByVal Action As Action)
        If Invoker Is Nothing Then
            Dim Thread As New Thread(AddressOf PumpMessages) With {.IsBackground = True}
            Thread.SetApartmentState(ApartmentState.STA)
            Thread.Start()
            Ready.WaitOne()
        End If
        Dim Failure As Exception = Nothing
        Invoker.Invoke(Sub()
                           Try
                               Action()
                           Catch ex As Exception
                               Failure = ex
                           End Try
                       End Sub)
        If Failure IsNot Nothing Then ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>Pumps messages on the UI thread until the condition holds or the time is up.</summary>
    Public Function WaitUntil(ByVal Condition As Func(Of Boolean), Optional ByVal Milliseconds As Integer = 10000) As Boolean
        Dim Limit As DateTime = DateTime.Now.AddMilliseconds(Milliseconds)
        While Not Condition()
            If DateTime.Now > Limit Then Return False
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return True
    End Function

    ''' <summary>Calls a control's protected On... method, as the control does for the user's action.</summary>
    Public Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod(Method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Target, {Args})
    End Sub

    ''' <summary>Each test starts from the default settings, whatever an earlier test or run saved.</summary>
    Public Class DefaultSettingsAttribute
        Inherits Xunit.Sdk.BeforeAfterTestAttribute
        Public Overrides Sub Before(ByVal methodUnderTest As Reflection.MethodInfo)
            MySettings.Default.Reset()
        End Sub
    End Class

    Private Sub PumpMessages()
        Invoker = New Control()
        Invoker.CreateControl()
        Dim Answerer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Answerer.Tick, AddressOf AnswerDialogs
        Answerer.Start()
        Ready.Set()
        Application.Run()
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Open.Modal AndAlso Open.Visible AndAlso DialogAnswer <> DialogResult.None Then
                Dim Box As MCOBControl.MyDialogBoxForm = TryCast(Open, MCOBControl.MyDialogBoxForm)
                If Box IsNot Nothing Then Messages.Add(Box.MyDialogBoxMsg)
                If OnDialog IsNot Nothing Then OnDialog(Open)
                Open.DialogResult = DialogAnswer
            End If
        Next
    End Sub

End Module
