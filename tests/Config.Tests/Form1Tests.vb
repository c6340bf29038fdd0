Imports System.Globalization
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives Form1 as a user does, by the names of its controls, against the stubs/P100X stand-in.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Boards are separated by commas, and each board lists timer, DIO and AD addresses separated
    ''' by colons. Board 1 here yields D800, D400 and D000.
    ''' </summary>
    Private Const TwoBoards As String = "E800:E400:E000,D800:D400:D000"

    ''' <summary>
    ''' Shows a new Form1 on a thread of its own with the boards given, and runs the test on it.
    ''' Each message box that appears is dismissed and its text handed to the test.
    ''' </summary>
    Private Shared Sub OnForm(ByVal boards As String, ByVal test As Action(Of Form1, List(Of String)))
        ' An exception thrown on the UI thread does not reach Join. It is kept here and rethrown
        ' on the calling thread afterwards.
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Try
                    ' The invariant culture makes "5.7" parse and "2.7" format with a dot,
                    ' whatever the machine's culture is.
                    Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
                    ' The variable is set before Form1 is constructed, so the boards are already
                    ' in place when the form starts.
                    Environment.SetEnvironmentVariable("P100X_BOARDS", boards)
                    Dim messages As New List(Of String)
                    ' A Windows Forms timer ticks on this thread's message loop. A modal message
                    ' box pumps that loop, so the ticks still fire while the box blocks the form.
                    Using dismiss As New System.Windows.Forms.Timer With {.Interval = 50}, form As New Form1()
                        AddHandler dismiss.Tick,
                            Sub()
                                ' Any open form that is not Form1 is taken to be the message box.
                                Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not TypeOf f Is Form1)
                                If box IsNot Nothing Then
                                    ' The box's text is read from its non-public field msgbox_text
                                    ' through reflection.
                                    messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                    box.Close()
                                End If
                            End Sub
                        ' The timer starts before Show, so boxes raised while the form loads are
                        ' also dismissed and recorded.
                        dismiss.Start()
                        form.Show()
                        ' The test runs synchronously on the UI thread. Using then disposes the
                        ' form and the timer.
                        test(form, messages)
                    End Using
                Catch e As Exception
                    failure = e
                End Try
            End Sub)
        ' Windows Forms needs a single-threaded apartment.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Shared Function Find(ByVal form As Form1, ByVal name As String) As Control
        ' The search descends into child controls and takes the first match. A missing name
        ' throws.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Click(ByVal form As Form1, ByVal name As String)
        ' Tool strip buttons are items, not controls, so they are looked up in Items and clicked
        ' from there.
        CType(Find(form, "ToolStrip1"), ToolStrip).Items(name).PerformClick()
    End Sub

    <Fact>
    Public Sub Start_ShowsTotalBoardsAndTheirNumbers()
        OnForm(TwoBoards,
            Sub(form, messages)
                Dim active = CType(Find(form, "nudActive"), NumericUpDown)
                Assert.Equal("2", Find(form, "tbxTotal").Text)
                Assert.Equal(0D, active.Minimum)
                ' Board numbers are zero-based, so two boards give the range 0 to 1.
                Assert.Equal(1D, active.Maximum)
                Assert.Empty(messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub Active_ShowsTheChosenBoardsAddressSpaces()
        OnForm(TwoBoards,
            Sub(form, messages)
                CType(Find(form, "nudActive"), NumericUpDown).Value = 1
                Click(form, "tspbActive")
                Assert.Equal("D800", Find(form, "tbxTimer").Text)
                Assert.Equal("D400", Find(form, "tbxDIO").Text)
                Assert.Equal("D000", Find(form, "tbxAD").Text)
                Assert.Empty(messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub Active_FillsTheDllTest()
        OnForm(TwoBoards,
            Sub(form, messages)
                Click(form, "tspbActive")
                Assert.Equal("200", Find(form, "tbxDLL").Text)
                Assert.Equal("110", Find(form, "tbxDriver").Text)
                Assert.Equal("2", Find(form, "tbxShort").Text)
                Assert.Equal("2", Find(form, "tbxFloat").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitAndCloseBox_ReleaseTheDriverAndCloseTheWindow()
        OnForm(TwoBoards,
            Sub(form, messages)
                Click(form, "tspbExit")
                Assert.True(form.IsDisposed)
                ' Once the driver has been closed, activating board 0 returns nonzero.
                Assert.NotEqual(0S, P100X_ActiveBoard(0))
            End Sub)
        ' The second run closes through Close, the same path as the window's close box.
        OnForm(TwoBoards,
            Sub(form, messages)
                form.Close()
                Assert.True(form.IsDisposed)
                Assert.NotEqual(0S, P100X_ActiveBoard(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub NoBoards_SaysSoShowsZeroAndDisablesActive()
        OnForm("",
            Sub(form, messages)
                Assert.Equal({"Board Not Found in this system !!!"}, messages)
                Assert.Equal("0", Find(form, "tbxTotal").Text)
                ' With no boards found, the Active button stays disabled.
                Assert.False(CType(Find(form, "ToolStrip1"), ToolStrip).Items("tspbActive").Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub Active_WithABoardAboveTheTotal_SaysInvalidBoardNumber()
        OnForm(TwoBoards,
            Sub(form, messages)
                ' Overwriting the total makes board 1 out of range. This shows that the check
                ' reads the total from this box.
                Find(form, "tbxTotal").Text = "0"
                CType(Find(form, "nudActive"), NumericUpDown).Value = 1
                Click(form, "tspbActive")
                Assert.Equal("Invalid board number, Pls retry!!", messages.FirstOrDefault())
            End Sub)
    End Sub

    <Fact>
    Public Sub Subtraction_ShortDropsTheFractionAndTextReadsAsZero()
        OnForm(TwoBoards,
            Sub(form, messages)
                ' 5.7 becomes 5 for the short subtraction, and 5 − 3 = 2. The float keeps the
                ' fraction, so 5.7 − 3 = 2.7.
                Find(form, "tbxA").Text = "5.7"
                Click(form, "tspbActive")
                Assert.Equal("2", Find(form, "tbxShort").Text)
                Assert.Equal("2.7", Find(form, "tbxFloat").Text)
                ' Text that is not a number reads as 0, so both results are 0 − 3 = −3.
                Find(form, "tbxA").Text = "five"
                Click(form, "tspbActive")
                Assert.Equal("-3", Find(form, "tbxShort").Text)
                Assert.Equal("-3", Find(form, "tbxFloat").Text)
            End Sub)
    End Sub

End Class
