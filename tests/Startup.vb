Imports Xunit.Abstractions
Imports Xunit.Sdk

' Every test runs in one process that shares the settings under $HOME and the working folder
' that tests/run.sh gives it, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Startup

    Public FirstTrialCount As Integer = -1

    ''' <summary>
    ''' What Main does before it opens a window, once per test run: paths, settings, the trial
    ''' gate and the data files. Every test starts behind the gate.
    ''' </summary>
    Public Sub Started()
        If FirstTrialCount <> -1 Then Exit Sub
        LoadProgramData()
        LoadFileLocations()
        LoadRegistryData()
        Assert.True(UseTrialVersion())
        FirstTrialCount = gi_TrialCount
        mDefaultMain.LoadData()
    End Sub

    ''' <summary>Runs the message loop until the condition holds; False after the time is up.</summary>
    Public Function WaitFor(ByVal bCondition As Func(Of Boolean), Optional ByVal iSeconds As Integer = 10) As Boolean
        Dim dEnd As Date = Now.AddSeconds(iSeconds)
        Do Until bCondition()
            If Now > dEnd Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Calls oAction on the UI thread with the first open form of type T as soon as it shows,
    ''' so that a ShowDialog run by the program's own code can be answered.
    ''' </summary>
    Public Sub WhenShown(Of T As Form)(ByVal oAction As Action(Of T), Optional ByVal sTypeName As String = Nothing)
        Dim oThread As New Threading.Thread(
            Sub()
                Dim dEnd As Date = Now.AddSeconds(30)
                Do While Now < dEnd
                    Dim oForms() As Form = {}
                    Try
                        oForms = Application.OpenForms.Cast(Of Form).ToArray()
                    Catch ' the list changed while it was read: read it again
                    End Try
                    For Each oForm As Form In oForms
                        If TypeOf oForm Is T AndAlso (sTypeName Is Nothing OrElse oForm.GetType().Name = sTypeName) AndAlso oForm.Visible AndAlso oForm.IsHandleCreated Then
                            Threading.Thread.Sleep(300)
                            oForm.BeginInvoke(Sub() oAction(CType(oForm, T)))
                            Exit Sub
                        End If
                    Next
                    Threading.Thread.Sleep(50)
                Loop
            End Sub)
        oThread.IsBackground = True
        oThread.Start()
    End Sub

    ''' <summary>A new main form, made as in a new process or as Main makes its later ones.</summary>
    Public Function NewMain() As frmMain
        gb_BeforeMainFormLoad = True
        Return New frmMain
    End Function

    ''' <summary>Runs Main as a new start of the program in this HOME.</summary>
    Public Sub RunMain()
        gb_BeforeMainFormLoad = True
        gb_UserChoseToUsePRO = False
        gb_UserChoseToUseFree = False
        gb_FromPROShowFree = False
        gb_TimedVersion = False
        mDefaultMain.Main()
    End Sub

    ''' <summary>Opens the PRO main form as Main does, and waits for its Load to end.</summary>
    Public Function OpenMain() As frmMain
        Dim oForm As frmMain = NewMain()
        oForm.Show()
        Assert.True(WaitFor(Function() Not gb_MainFormLoad))
        Return oForm
    End Function

    ''' <summary>The focus enters a control's group box, as a click on the control does.</summary>
    Public Sub Focus(ByVal oControl As Control)
        CallPrivate(oControl.Parent, "OnEnter", EventArgs.Empty)
    End Sub

    ''' <summary>Answers the next message box; the returned list gets its text.</summary>
    Public Function AnswerMessageBox() As List(Of String)
        Dim oTexts As New List(Of String)
        WhenShown(Of Form)(Sub(f)
                               oTexts.Add(String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & f.Text)
                               f.Close()
                           End Sub, "MessageBoxForm")
        Return oTexts
    End Function

    ''' <summary>Clicks a link as the user does: its LinkClicked handlers run.</summary>
    Public Sub ClickLink(ByVal oLink As LinkLabel)
        CallPrivate(oLink, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(oLink.Links(0)))
    End Sub

    ''' <summary>Calls a form's private handler or method by name, as its event would.</summary>
    Public Function CallPrivate(ByVal o As Object, ByVal sName As String, ParamArray args() As Object) As Object
        Return o.GetType().GetMethod(sName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(o, args)
    End Function

    ''' <summary>Writes everything Console prints while oAction runs into the returned text.</summary>
    Public Function Printed(ByVal oAction As Action) As String
        Dim oOld As IO.TextWriter = Console.Out
        Dim oOut As New IO.StringWriter
        Console.SetOut(oOut)
        Try
            oAction()
        Finally
            Console.SetOut(oOld)
        End Try
        Return oOut.ToString()
    End Function

End Module

''' <summary>Runs a class's tests in the order of their names.</summary>
Public Class ByName
    Implements ITestCaseOrderer

    Public Function OrderTestCases(Of TTestCase As ITestCase)(ByVal testCases As IEnumerable(Of TTestCase)) As IEnumerable(Of TTestCase) Implements ITestCaseOrderer.OrderTestCases
        Return testCases.OrderBy(Function(t) t.TestMethod.Method.Name)
    End Function

End Class
