' Runs the main window of a 6/49 lotto helper: it draws six balls either at random from a chosen
' "bag" of balls or by picking a stored combination from SKORLOTO.LST, reveals them one by one
' through a chain of six timers, and can append the current six to SKORLOTO.RND. Numara(1..6)
' holds the current combination: GetBallsFromBag or GetBallsFromList fill it, AscendingSort may
' reorder it, the timer chain or ChangeCurrentBalls shows it, and mnuSaveRndColumn writes it out.
' Bag and Banko keep their count in element 0 and are loaded from 2-byte records of SKORLOTO.DAT,
' and any banko ball is removed from the bag. Form-level x, y, Z and A are reused as loop counters
' and file buffers by many methods, so their values do not carry over between those methods.
' Function keys call the menu handlers, Esc or a double-click ends the program, and Command2 saves
' the window position to SL2005.CFG before exiting.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmLoto
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' A counts ticks for whichever reveal timer is running; Dakika stores the minute of the last
    ''' draw or Picture0 click, which Timer0 compares with the clock.
    ''' </summary>
    Dim A, Dakika As Short
    ''' <summary>
    ''' Direction of the Picture3 slide in Timer0: True moves it right, False moves it left.
    ''' </summary>
    Dim Hareket As Boolean
    ''' <summary>
    ''' Shared scratch values; because they are Short, FileGet and FilePut through them read or
    ''' write 2-byte records.
    ''' </summary>
    Dim x, y, Z As Short

    ''' <summary>
    ''' Checking sorts the balls and relabels them at once; unchecking changes nothing, because the
    ''' draw order is not kept anywhere once sorted.
    ''' </summary>
    Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        If Check1.CheckState = CheckState.Unchecked Then
        Else
            AscendingSort()
            ChangeCurrentBalls()
        End If
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Restarting the minute stamp keeps Picture0 from covering a fresh draw until the clock
        ' minute changes.
        Dakika = DateAndTime.Minute(Now)
        If Option1.Checked = True Then
            ' Example: 3 bag balls plus 2 banko balls give 5 < 6, so the draw is refused; an empty
            ' bag (Bag(0) = 0) skips this check and goes on to draw.
            If Main.Bag(0) > 0 And Main.Bag(0) + Main.Banko(0) < 6 Then
                Beep()
                MsgBox("You must select 6 balls at least!", MsgBoxStyle.Exclamation, " ! Ball Selection Mistake !")
            Else
                GetBallsFromBag()
                Me.Text = " SKORLOTO 2005 Randomizer"
                ' All twelve images and six labels are hidden so the timer chain can reveal them
                ' again from the start.
                Image1_1.Visible = False
                Image1_3.Visible = False
                Image1_5.Visible = False
                Image1_7.Visible = False
                Image1_9.Visible = False
                Image1_11.Visible = False
                Image1_2.Visible = False
                Image1_4.Visible = False
                Image1_6.Visible = False
                Image1_8.Visible = False
                Image1_10.Visible = False
                Image1_12.Visible = False
                Label1_1.Visible = False
                Label1_2.Visible = False
                Label1_3.Visible = False
                Label1_4.Visible = False
                Label1_5.Visible = False
                Label1_6.Visible = False
                ' A starts at 0 for Timer1's thresholds, and only Timer1 runs, so a reveal still
                ' running from an earlier draw is stopped before the new one begins.
                A = 0
                Timer1.Enabled = True
                Timer2.Enabled = False
                Timer3.Enabled = False
                Timer4.Enabled = False
                Timer5.Enabled = False
                Timer6.Enabled = False
            End If
        Else
            ' List mode: the combination is shown at once through ChangeCurrentBalls, with no
            ' timed reveal.
            GetBallsFromList()
        End If
        Picture0.Visible = False
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Dim Ust, Sol As Single
        ' The position is stored in twips, matching the twips-to-pixels conversion in
        ' frmLoto_Load.
        Ust = CSng(VB6.PixelsToTwipsY(Me.Top))
        Sol = CSng(VB6.PixelsToTwipsX(Me.Left))
        DosyaNo = FreeFile()
        ' The record length is Len(Ust), 4 bytes for a Single, so the top value goes in record 1
        ' and the left value in record 2.
        FileOpen(DosyaNo, "SL2005.CFG", OpenMode.Random, , , Len(Ust))
        FilePut(DosyaNo, Ust, 1)
        FilePut(DosyaNo, Sol, 2)
        FileClose(DosyaNo)
        End
    End Sub

    Private Sub frmLoto_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' The generator is reseeded on every activation, using the seconds since midnight.
        Randomize(Microsoft.VisualBasic.Timer)
    End Sub

    Private Sub frmLoto_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.DoubleClick
        End
    End Sub

    Private Sub frmLoto_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Integer division by &H10000 keeps only the modifier bits, so Shift, Ctrl or Alt make
        ' this nonzero and modified function keys are ignored.
        Dim Shift As Short = eventArgs.KeyData \ &H10000
        If Shift Then Exit Sub
        ' Each function key calls the matching menu handler directly, so a key press acts exactly
        ' like choosing the menu item.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            mnuSaveRndColumn_Click(mnuSaveRndColumn, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F2 Then
            mnuShowRndList_Click(mnuShowRndList, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F3 Then
            mnuChangeRndFile_Click(mnuChangeRndFile, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F4 Then
            mnuDeleteRndFile_Click(mnuDeleteRndFile, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F5 Then
            mnuShowBag_Click(mnuShowBag, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F6 Then
            mnuLoadBag_Click(mnuLoadBag, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F7 Then
            mnuShowBanko_Click(mnuShowBanko, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F8 Then
            mnuLoadBanko_Click(mnuLoadBanko, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F9 Then
            mnuShow8Columns_Click(mnuShow8Columns, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F11 Then
            mnuCreateRndCList_Click(mnuCreateRndCList, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F12 Then
            mnuShowClist_Click(mnuShowClist, New System.EventArgs())
        ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then
            mnuFKeys_Click(mnuFKeys, New System.EventArgs())
        End If
    End Sub

    Private Sub frmLoto_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' Esc ends the program at once; unlike Command2, it does not write SL2005.CFG.
        If KeyAscii = 27 Then End
        eventArgs.KeyChar = Chr(KeyAscii)
        ' A null character is marked handled so the form does not process it further.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub frmLoto_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Dir returns the name only when the file exists, so a missing file leaves the default
        ' window position.
        If Dir("SL2005.CFG") = "SL2005.CFG" Then
            Dim Ust, Sol As Single
            DosyaNo = FreeFile()
            FileOpen(DosyaNo, "SL2005.CFG", OpenMode.Random, , , Len(Ust))
            ' Values are read only when the file holds more than one 4-byte record. An 8-byte file
            ' gives 2 > 1; a 4-byte file leaves both values at 0, which moves the form to the
            ' top-left corner.
            If FileLen("SL2005.CFG") / Len(Ust) > 1 Then
                FileGet(DosyaNo, Ust, 1)
                FileGet(DosyaNo, Sol, 2)
            End If
            FileClose(DosyaNo)
            Me.Top = CInt(VB6.TwipsToPixelsY(Ust))
            Me.Left = CInt(VB6.TwipsToPixelsX(Sol))
        End If
    End Sub
   
    Private Sub mnuChangeRndFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuChangeRndFile.Click
        If Dir("SKORLOTO.RND") = "SKORLOTO.RND" Then
            On Error Resume Next
            ' The record count is the file length divided by the Kolon record size, rounded by
            ' CInt; errors from here on are read through Err instead of being raised.
            Dim KayitNo = CInt(FileLen("SKORLOTO.RND") / Len(Kolon))
            ' A file with no whole record goes to the Else branch and is deleted without asking.
            If KayitNo > 0 Then
                Beep()
                If MsgBox("Do you want to rename SKORLOTO.RND file as SKORLOTO.LST ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Randomizer") = MsgBoxResult.Yes Then
                    ' An existing SKORLOTO.LST is copied to SKORLOTO.OLD before it is overwritten, and
                    ' stays as it is when that copy fails.
                    If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")
                    If Err.Number = 0 Then FileCopy("SKORLOTO.RND", "SKORLOTO.LST")
                Else
                    Exit Sub
                End If
                ' The random file is deleted only after Yes and a copy that worked; No or a failed
                ' copy leaves it in place.
                If Err.Number <> 0 Then Beep() : MsgBox(Err.Description, MsgBoxStyle.Exclamation, "! ERROR !") : Exit Sub
                Kill("SKORLOTO.RND")
                Me.Text = " SKORLOTO 2005 Randomizer"
                Beep()
                ' The message wording depends only on whether the count is singular or plural.
                If KayitNo > 1 Then
                    MsgBox(Str(KayitNo) + " combinations have been saved into 'SKORLOTO.LST' file.", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Randomizer")
                Else
                    MsgBox("1 combination has been saved into 'SKORLOTO.LST' file.", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Randomizer")
                End If
                Exit Sub
            Else
                ' An empty random file is removed silently and the title is reset.
                Kill("SKORLOTO.RND")
                Me.Text = " SKORLOTO 2005 Randomizer"
            End If
        End If
    End Sub

    Private Sub mnuCreateRndCList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCreateRndCList.Click
        frmRnd.Show()
    End Sub

    Private Sub mnuDeleteRndFile_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuDeleteRndFile.Click
        On Error Resume Next
        ' The beep sounds even when there is no file; in that case nothing else happens.
        Beep()
        If Dir("SKORLOTO.RND") = "SKORLOTO.RND" Then
            If MsgBox("Do you want to delete 'SKORLOTO.RND' file ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Randomizer") = MsgBoxResult.Yes Then
                Kill("SKORLOTO.RND")
                Beep()
                ' With Resume Next active, a failed Kill is reported here and the title keeps its
                ' record text.
                If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation, "! ERROR !") : Exit Sub
                MsgBox("SKORLOTO.RND file has been deleted.")
                Me.Text = " SKORLOTO 2005 Randomizer"
            End If
        End If
    End Sub

    Private Sub mnuFKeys_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFKeys.Click
        ' The same help text is shown by the F10 key.
        MsgBox("FUNCTION KEYS : " + vbCr + vbCr + _
                "F1 = Save random combination into the file" + vbCr + _
                "F2 = Show random combinations list" + vbCr + _
                "F3 = Save random combinations list as formulated combination list" + vbCr + _
                "F4 = Delete random combinations list" + vbCr + _
                "F5 = Show ball selection table (the bag)" + vbCr + _
                "F6 = Load the bag by data in the file" + vbCr + _
                "F7 = Show permanent balls selection table (the banko)" + vbCr + _
                "F8 = Load the banko by data in the file" + vbCr + _
                "F9 = List 8 random combinations" + vbCr + _
                "F10 = Function keys & Info " + vbCr + _
                "F11 = Generate a combination list by random method" + vbCr + _
                "F12 = Show the combination list (SKORLOTO.LST file)" + vbCr + vbCr + _
                "ESC= Exit/Close", MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Randomizer  [23.7.2006]")
    End Sub

    Private Sub mnuLoadBag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuLoadBag.Click
        Beep()
        If Dir("SKORLOTO.DAT") = "SKORLOTO.DAT" Then
            ' LoadBag runs only after Yes; a missing file gives just the beep.
            If MsgBox("Do you want to load balls in the SKORLOTO.DAT file ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Randomizer") = MsgBoxResult.Yes Then LoadBag()
        End If
    End Sub

    Private Sub mnuLoadBanko_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuLoadBanko.Click
        Beep()
        If Dir("SKORLOTO.DAT") = "SKORLOTO.DAT" Then
            ' SKORLOTO.DAT uses 2-byte records: record 1 holds the bag count, then the bag balls,
            ' record 51 holds the banko count, then the banko balls.
            x = FileLen("SKORLOTO.DAT")
            ' More than 101 bytes means record 51 (bytes 101–102) is complete, so a banko count
            ' can be read.
            If x > 101 Then
                If MsgBox("Do you want to load banko selection in the SKORLOTO.DAT file ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Randomizer") = MsgBoxResult.Yes Then LoadBanko()
            End If
        End If
    End Sub

    Private Sub mnuSaveRndColumn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSaveRndColumn.Click
        Dim KayitNo As Integer
        ' With no file, KayitNo stays 0, so the first save becomes record 1.
        If Dir("SKORLOTO.RND") = "SKORLOTO.RND" Then KayitNo = CInt(FileLen("SKORLOTO.RND") / Len(Kolon))
        x = 1
        ' All six balls must be at least 1; otherwise, for example before any draw, the save stops
        ' without a message.
        Do While x <= 6
            If Numara(x) < 1 Then
                Exit Sub
            End If
            x = x + 1
        Loop
        Me.Text = " Recording the combination..."
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' When Check1 is unchecked, Numara is still in draw order. Sorting here makes every saved
        ' record ascending, but the labels are not refreshed, so the screen keeps the draw order.
        If Check1.CheckState = CheckState.Unchecked Then AscendingSort()
        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.RND", OpenMode.Random, , , Len(Kolon))
        KayitNo = KayitNo + 1
        Kolon.Referans = 0
        Kolon.Sayi1 = Numara(1)
        Kolon.Sayi2 = Numara(2)
        Kolon.Sayi3 = Numara(3)
        Kolon.Sayi4 = Numara(4)
        Kolon.Sayi5 = Numara(5)
        Kolon.Sayi6 = Numara(6)
        ' The record is appended after the existing ones: a file with 3 records gets this one as
        ' record 4.
        FilePut(DosyaNo, Kolon, KayitNo)
        FileClose(DosyaNo)
        Beep()
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Text = " SKORLOTO.RND Record No= " & KayitNo
    End Sub

    Private Sub mnuShow8Columns_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShow8Columns.Click
        frmList.Show()
    End Sub

    Private Sub mnuShowBag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowBag.Click
        frmBalls.Show()
    End Sub

    Private Sub mnuShowBanko_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowBanko.Click
        frmBanko.Show()
    End Sub

    Private Sub mnuShowClist_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowClist.Click
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            ' Any non-empty file passes this test, even one shorter than a single record.
            If FileLen("SKORLOTO.LST") / Len(Kolon) > 0 Then
                frmComLst.Show()
            Else
                Beep()
                MsgBox("Combination list file 'SKORLOTO.LST' is empty !", MsgBoxStyle.Exclamation, " SKORLOTO 2005 Randomizer")
            End If
        Else
            Beep()
            MsgBox("Combination list file 'SKORLOTO.LST' could not be found !", MsgBoxStyle.Exclamation, " SKORLOTO 2005 Randomizer")
        End If
    End Sub

    Private Sub mnuShowRndList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuShowRndList.Click
        If Dir("SKORLOTO.RND") = "SKORLOTO.RND" Then
            ' The list form opens only when at least one whole record exists; every other case
            ' falls through to the message below.
            If FileLen("SKORLOTO.RND") / Len(Kolon) >= 1 Then
                frmRndLst.Show()
                Me.Text = " SKORLOTO 2005 Randomizer"
                Exit Sub
            End If
        End If
        Beep()
        MsgBox("There is no any random combination records to be listed !", MsgBoxStyle.Exclamation, " SKORLOTO 2005 Randomizer")
    End Sub

    Private Sub Picture0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture0.Click
        Beep()
        Picture0.Visible = False
        ' Clicking the cover picture restarts the minute stamp, so it stays hidden until the next
        ' minute.
        Dakika = DateAndTime.Minute(Now)
    End Sub

    Private Sub Timer0_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer0.Tick
        ' The date and time labels are refreshed on every tick.
        Label2.Text = VB6.Format(Today)
        Label3.Text = VB6.Format(TimeOfDay)
        ' The cover picture reappears once the minute differs from Dakika: a draw in minute 5 is
        ' covered at the first tick in minute 6.
        If Picture0.Visible = False Then
            If DateAndTime.Minute(Now) <> Dakika Then
                Picture0.Visible = True
            End If
        End If
        If Hareket = True Then
            ' Picture3 moves 25 twips per tick in the current direction, and Picture4 follows it.
            Picture3.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Picture3.Left) + 25)
        Else
            Picture3.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Picture3.Left) - 25)
        End If
        Picture4.Left = Picture3.Left
        ' The slide reverses at the bounds: when it goes past -25 twips it turns left, and below
        ' -3000 twips it turns right.
        If VB6.PixelsToTwipsX(Picture3.Left) > -25 Then
            Hareket = False
        ElseIf VB6.PixelsToTwipsX(Picture3.Left) < -3000 Then
            Hareket = True
        End If
    End Sub

    ''' <summary>
    ''' Timer1 starts with A at 0 from Command1: tick 3 shows the first image, tick 8 the second,
    ''' tick 13 a blank label, and tick 18 writes ball 1 and hands over to Timer2.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        A = A + 1
        If A = 3 Then
            Image1_1.Visible = True
        ElseIf A = 8 Then
            Image1_2.Visible = True
        ElseIf A = 13 Then
            Label1_1.Text = ""
            Label1_1.Visible = True
        ElseIf A > 17 Then
            A = 0
            Label1_1.Text = CStr(Numara(1))
            Timer1.Enabled = False
            Beep()
            Timer2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Timer1 has reset A to 0, so the thresholds are 1, 6, 11 and over 15: 16 ticks, ending with
    ''' ball 2 shown and Timer3 started.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        A = A + 1
        If A = 1 Then
            Image1_3.Visible = True
        ElseIf A = 6 Then
            Image1_4.Visible = True
        ElseIf A = 11 Then
            Label1_2.Text = ""
            Label1_2.Visible = True
        ElseIf A > 15 Then
            A = 0
            Label1_2.Text = CStr(Numara(2))
            Timer2.Enabled = False
            Beep()
            Timer3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same 16-tick pattern for ball 3, handing over to Timer4.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer3.Tick
        A = A + 1
        If A = 1 Then
            Image1_5.Visible = True
        ElseIf A = 6 Then
            Image1_6.Visible = True
        ElseIf A = 11 Then
            Label1_3.Text = ""
            Label1_3.Visible = True
        ElseIf A > 15 Then
            A = 0
            Label1_3.Text = CStr(Numara(3))
            Timer3.Enabled = False
            Beep()
            Timer4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for ball 4, handing over to Timer5.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer4.Tick
        A = A + 1
        If A = 1 Then
            Image1_7.Visible = True
        ElseIf A = 6 Then
            Image1_8.Visible = True
        ElseIf A = 11 Then
            Label1_4.Text = ""
            Label1_4.Visible = True
        ElseIf A > 15 Then
            A = 0
            Label1_4.Text = CStr(Numara(4))
            Timer4.Enabled = False
            Beep()
            Timer5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for ball 5, handing over to Timer6.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer5.Tick
        A = A + 1
        If A = 1 Then
            Image1_9.Visible = True
        ElseIf A = 6 Then
            Image1_10.Visible = True
        ElseIf A = 11 Then
            Label1_5.Text = ""
            Label1_5.Visible = True
        ElseIf A > 15 Then
            A = 0
            Label1_5.Text = CStr(Numara(5))
            Timer5.Enabled = False
            Beep()
            Timer6.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Last step of the chain: it shows ball 6 and stops without starting another timer; Command1
    ''' resets A before the next draw.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer6.Tick
        A = A + 1
        If A = 1 Then
            Image1_11.Visible = True
        ElseIf A = 6 Then
            Image1_12.Visible = True
        ElseIf A = 11 Then
            Label1_6.Text = ""
            Label1_6.Visible = True
        ElseIf A > 15 Then
            Label1_6.Text = CStr(Numara(6))
            Timer6.Enabled = False
            Beep()
        End If
    End Sub

    Private Sub GetBallsFromBag()
        ' Randomize with no argument seeds from the system timer before the six draws.
        Randomize()
        Numara(1) = GetRandomSelectedBalls(1)
        Numara(2) = GetRandomSelectedBalls(2)
        Numara(3) = GetRandomSelectedBalls(3)
        Numara(4) = GetRandomSelectedBalls(4)
        Numara(5) = GetRandomSelectedBalls(5)
        Numara(6) = GetRandomSelectedBalls(6)
        x = 1
        Do While x <= 5
            y = x + 1
            Do While y <= 6
                ' When ball y equals ball x, it is redrawn until it differs, and x goes back to 1
                ' so the comparisons start again. Example: 7, 12, 7 redraws the third ball.
                Do While Numara(y) = Numara(x)
                    Numara(y) = GetRandomSelectedBalls(y)
                    x = 1
                Loop
                y = y + 1
            Loop
            x = x + 1
        Loop
        ' The result is sorted only when Check1 is checked; otherwise it keeps draw order for the
        ' reveal.
        If Check1.CheckState = CheckState.Checked Then AscendingSort()
    End Sub

    ''' <summary>
    ''' Bubble sort: six passes of five neighbour swaps always order six values. Example: 30, 4, 17,
    ''' … becomes 4, 30, 17 and then 4, 17, 30 in the first pass.
    ''' </summary>
    Private Sub AscendingSort()
        x = 1
        Do While x <= 6
            y = 1
            Do While y <= 5
                If Numara(y) > Numara(y + 1) Then
                    Z = Numara(y)
                    Numara(y) = Numara(y + 1)
                    Numara(y + 1) = Z
                End If
                y = y + 1
            Loop
            x = x + 1
        Loop
    End Sub

    Private Sub GetBallsFromList()
        Dim KayitNo, Sayac As Integer
        If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
            KayitNo = CInt(FileLen("SKORLOTO.LST") / Len(Kolon))
            If KayitNo >= 1 Then
                Randomize()
                ' Rnd is in [0,1), so this picks a record from 1 to KayitNo: with 10 records and
                ' Rnd = 0.37, Int(3.7) + 1 = 4.
                Sayac = Int(KayitNo * Rnd()) + 1
                DosyaNo = FreeFile()
                FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
                ' CInt can round a partial record up; comparing with the exact quotient skips a
                ' read past the whole records and leaves Numara unchanged.
                If Sayac <= FileLen("SKORLOTO.LST") / Len(Kolon) Then
                    FileGet(DosyaNo, Kolon, Sayac)
                    Numara(1) = Kolon.Sayi1
                    Numara(2) = Kolon.Sayi2
                    Numara(3) = Kolon.Sayi3
                    Numara(4) = Kolon.Sayi4
                    Numara(5) = Kolon.Sayi5
                    Numara(6) = Kolon.Sayi6
                End If
                FileClose(DosyaNo)
                Beep()
                ' Balls from the list are shown in their stored order, without AscendingSort.
                ChangeCurrentBalls()
                Me.Text = " SKORLOTO.LST  Record = " & CStr(Sayac) & " [ " & CStr(KayitNo) & " ]"
            Else
                Beep()
                MsgBox("There is no any records in the combination list file !", MsgBoxStyle.Exclamation, " ! Invalid SKORLOTO.LST file !")
            End If
        Else
            Beep()
            MsgBox("Combination list file could not be found !", MsgBoxStyle.Exclamation, " ! SKORLOTO.LST could not be found !")
            ' A missing list file switches the form back to bag mode.
            Option1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Writes all six current balls to their labels at once, without the timed reveal.
    ''' </summary>
    Private Sub ChangeCurrentBalls()
        Label1_1.Text = CStr(Numara(1))
        Label1_2.Text = CStr(Numara(2))
        Label1_3.Text = CStr(Numara(3))
        Label1_4.Text = CStr(Numara(4))
        Label1_5.Text = CStr(Numara(5))
        Label1_6.Text = CStr(Numara(6))
    End Sub

    Private Sub LoadBag()
        DosyaNo = FreeFile()
        ' Record length 2 matches the Short buffers x and y.
        FileOpen(DosyaNo, "SKORLOTO.DAT", OpenMode.Random, , , 2)
        y = FileLen("SKORLOTO.DAT")
        If y > 2 Then
            ' The bag count goes into x from record 1.
            FileGet(DosyaNo, x, 1)
            ' The file must be longer than twice the count: a count of 10 needs more than 20
            ' bytes.
            If y > 2 * x Then
                If x > 0 Then
                    Beep()
                    ' Counts from 1 to 49 are accepted; 50 or more empties the bag.
                    If x < 50 Then
                        Bag(0) = x
                        For x = 1 To Bag(0)
                            FileGet(DosyaNo, y, x + 1)
                            ' Reading stops at the first value outside 1–49, keeping only the
                            ' balls read so far: a 0 in the third ball record leaves Bag(0) = 2.
                            If y < 1 Or y > 49 Then Bag(0) = x - 1 : GoTo EndLoad
                            Bag(x) = y
                        Next
EndLoad:
                        If Banko(0) > 0 Then
                            For x = 1 To Bag(0)
                                For y = 1 To Banko(0)
                                    ' Banko balls are first marked -1, then squeezed out. Example:
                                    ' bag 3, 7, 12 with banko 7 becomes 3, -1, 12, then 3, 12 with
                                    ' Bag(0) = 2.
                                    If Bag(x) = Banko(y) Then Bag(x) = -1
                                Next
                            Next
                            y = 0
                            For x = 1 To Bag(0)
                                If Bag(x) > 0 Then y = y + 1 : Bag(y) = Bag(x)
                            Next
                            Bag(0) = y
                        End If
                    Else
                        Bag(0) = 0
                    End If
                End If

            End If
        End If
        FileClose(DosyaNo)
        Beep()
    End Sub

    Private Sub LoadBanko()
        DosyaNo = FreeFile()
        FileOpen(DosyaNo, "SKORLOTO.DAT", OpenMode.Random, , , 2)
        x = FileLen("SKORLOTO.DAT")
        If x > 101 Then
            ' The banko count is stored in record 51.
            FileGet(DosyaNo, y, 51)
            ' The file must reach the last banko record: a count of 2 needs 2 × 53 = 106 bytes.
            If x >= 2 * (y + 51) Then
                ' Only 1 to 5 banko balls are allowed, since six would fill the whole combination;
                ' any other count clears the banko.
                If y < 6 And y > 0 Then
                    Banko(0) = y
                    For x = 1 To Banko(0)
                        FileGet(DosyaNo, y, 51 + x)
                        ' Banko values are stored without the 1–49 range check used for bag balls.
                        Banko(x) = y
                    Next
                Else
                    Banko(0) = 0
                End If
            End If
        End If
        FileClose(DosyaNo)
        ' Banko balls are removed from an already loaded bag, in the same mark-and-compact way as
        ' in LoadBag.
        If Bag(0) > 0 And Banko(0) > 0 Then
            For x = 1 To Bag(0)
                For y = 1 To Banko(0)
                    If Bag(x) = Banko(y) Then Bag(x) = -1
                Next
            Next
            y = 0
            For x = 1 To Bag(0)
                If Bag(x) > 0 Then y = y + 1 : Bag(y) = Bag(x)
            Next
            Bag(0) = y
        End If
        Beep()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        ' Shows a fixed description text and changes no state.
        Beep()
        MsgBox("'SKORLOTO 2005.NET Randomizer' is the 7'th major and the 1'st minor revision/upgrade of 6/49 lotto program which has been called as 'SKORLOTO 417'. The selected balls group which is called as 'Bag' is used for draw with permanent ball(s) selection which is called as 'Banko' ball(s). 'SKORLOTO 2005 Randomizer' is a standard, easy and smart 6/49 lottery assistant program which shows and lists random combinations of the selected balls group (the Bag) with permanent/banko members of the combinations (the 6s) depending on the Banko selection." + _
                    vbCr + vbCr + _
                    "SKORLOTO program was developed by John Doe in 1996, at first, for 'SAYISAL LOTO 6/49' game. Then, in year 2001, combination generator version 'SKORLOTO 417 Combinator v1.0' was developed. 'SKORLOTO 2005 RANDOMIZER (v7.0)' has been developed in 2005, instead of 'SKORLOTO 417 PREMIUM (v2.2)' which was developed in 2002." + _
                    vbCr + vbCr + _
                    "SKORLOTO 2005.NET (v7.1) is a 2006 upgrade and VB.NET learners (source code support) version of SKORLOTO 2005. The meaning of '2005.NET' is the version which has been developed by using Visual Basic 2005 Express Edition (VB.NET 8.0)." + _
                    vbCr + vbCr + _
                    "For playing full formulated 6/49 lotto, you can download 'SKORLOTO 2005.NET COMBINATOR' or other recent combinator program at 'http://www.lotto-tools.example/download/combinator.html' web page.", MsgBoxStyle.OkOnly, " http://www.lotto-tools.example/download/skorloto.html")
    End Sub

End Class
