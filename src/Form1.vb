''' <summary>
''' Initialises a P100X driver when the form loads, lets the user pick a board by index, and on
''' request activates it and shows its address spaces, DLL and driver versions, and the library's
''' short and float subtraction of two typed operands. The board count from load sets both the
''' spinner's range and the index check. The driver is closed from the exit button and again when
''' the form closes.
''' </summary>
Public Class Form1

    Dim nDMA, nIRQ, wBase As Short
    Dim wAdBuf(510) As Short
    Dim wFlag, wAddrCtrl, dwDaNum, dwAdClk, wTotalBoard, wInitialCode As Short



    Private Sub tspbActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspbActive.Click
        Dim lRet As Object
        Dim wTimer, wDio, wAd As Short
        Dim afValue(200) As Single

        ' Val reads non-numeric text as 0.
        If (nudActive.Value > Val(tbxTotal.Text)) Or (nudActive.Value < 0) Then
            MsgBox("Invalid board number, Pls retry!!", , "Error!!")
            Exit Sub
        End If

        lRet = P100X_ActiveBoard(CShort(nudActive.Value))
        If lRet <> 0 Then
            MsgBox("Fail to active the board!!")
            Exit Sub
        End If


        ' On a zero return the three values are shown in hex; any other return marks all three
        ' boxes as errors.
        If P100X_GetConfigAddressSpace(CShort(nudActive.Value), wTimer, wDio, wAd) = 0 Then
            tbxTimer.Text = Hex(wTimer)
            tbxDIO.Text = Hex(wDio)
            tbxAD.Text = Hex(wAd)

        Else
            tbxTimer.Text = "Error"
            tbxDIO.Text = "Error"
            tbxAD.Text = "Error"
        End If

        tbxDLL.Text = Hex(P100X_GetDllVersion())

        Dim wDriverVersion As Short
        lRet = P100X_GetDriverVersion(wDriverVersion)
        tbxDriver.Text = Hex(wDriverVersion)

        ' Int floors before CShort, so "3.7" gives 3 and "-2.5" gives -3; a result outside the
        ' Short range makes CShort throw.
        tbxShort.Text = CStr(P100X_ShortSub(CShort(Int(Val(tbxA.Text))), CShort(Int(Val(tbxB.Text)))))
        tbxFloat.Text = CStr(P100X_FloatSub(CSng(Val(tbxA.Text)), CSng(Val(tbxB.Text))))
    End Sub

    Private Sub tspbExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tspbExit.Click

        P100X_DriverClose()
        Application.Exit()

        Me.Close()

    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        P100X_DriverClose()

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nDMA = -1                           'No DMA
        nIRQ = -1                           'No IRQ 
        wBase = 544                         'I/O Port Address of 220H 
        wFlag = 0
        dwDaNum = 90
        dwAdClk = 24
        wInitialCode = P100X_DriverInit(wTotalBoard)

        If wInitialCode <> 0 Then
            MsgBox("Board Not Found in this system !!!")
            tspbActive.Enabled = False
            tbxTotal.Text = "0"

        End If

        ' Runs on both paths, so the count from the init call replaces the "0" above; with 4
        ' boards the spinner allows 0 to 3.
        tbxTotal.Text = CStr(wTotalBoard)
        nudActive.Maximum = wTotalBoard - 1
        nudActive.Minimum = 0

    End Sub
End Class
