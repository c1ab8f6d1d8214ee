' Lets the user pick a range of record numbers from the fixed-length random file SKORLOTO.RND and,
' depending on the shared KLTDY flag, either writes those records as text lines into SKORLOTO.TXT
' or prints them. Command1_Click checks the range against the record count, opens the random file
' on the shared DosyaNo handle, and then calls WriteRandomCList or starts PrintDocument1. The
' PrintPage handler gets one formatted line per record from RndCLineStr. Both paths read into
' Kolon and share the form fields StrKayitNo, StrSayi, Q and LenPSN. Printing relies on
' Command1_Click resetting RndKayitNo, count and sayfa before Print, because PrintPage carries
' them from page to page.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmRLPrint
    Inherits System.Windows.Forms.Form
	Dim RndKayitNo As Integer
	Dim PrintStartNum, PrintStopNum, RndSonKayit As Integer
	''' <summary>
	''' LenPSN is the digit count used to zero-pad record numbers. Q serves as both a pad count and
	''' a loop counter.
	''' </summary>
	Dim CSUM, LenPSN As Short, Q As Short
	Dim count, sayfa As Integer
	Dim StrKayitNo As String, StrSayi(6) As String
	Dim txtDocument As String
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Non-numeric text gives 0 from Val, so it fails the start check below. Writing the values
		' back shows the user what was parsed.
		PrintStartNum = Val(Text1.Text)
		PrintStopNum = Val(Text2.Text)
		Text1.Text = Str(PrintStartNum)
		Text2.Text = Str(PrintStopNum)
		Beep()
		If KLTDY = True Then
			If MsgBox("Do you want to write random combinations list into SKORLOTO.TXT file ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Randomizer") = MsgBoxResult.No Then GoTo Fin
		Else
			If MsgBox("Do you want to print random combinations list ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Randomizer") = MsgBoxResult.No Then GoTo Fin
		End If
		' Record count is file length divided by the fixed record length, e.g. 1400 bytes at 14
		' bytes per record gives 100 records.
		RndSonKayit = FileLen("SKORLOTO.RND") / Len(Kolon)
		' Both ends must lie within 1..RndSonKayit and stop may not precede start; for example,
		' with 100 records, start 5 and stop 3 is rejected.
		If PrintStartNum < 1 Or PrintStartNum > RndSonKayit Then
			Beep()
			MsgBox("INVALID beginning number !", MsgBoxStyle.Exclamation, "! ERROR !")
			GoTo Fin
		ElseIf PrintStopNum < PrintStartNum Or PrintStopNum > RndSonKayit Then 
			Beep()
			MsgBox("INVALID finishing number !", MsgBoxStyle.Exclamation, "! ERROR !")
            Text2.Focus()
            ' Returning here keeps focus on Text2 for correction. The random file has not been
            ' opened yet, so there is nothing to close.
            Return
		Else
			DosyaNo = FreeFile
			' The record length matches Kolon, so FileGet by record number reads exactly one
			' stored combination. The handle stays open for WriteRandomCList or every PrintPage
			' call and is closed at Out.
			FileOpen(DosyaNo, "SKORLOTO.RND", OpenMode.Random, , , Len(Kolon))
		End If
		If KLTDY = True Then
			' A failed write shows its cause, closes the files it left open and goes on after the call.
			On Error GoTo WriteError
			WriteRandomCList()
		Else
			On Error GoTo PrinterError
			Me.Text = " Preparing to print..."
			If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
				PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
				PrintDialog1.Document = PrintDocument1
			Else
				' Cancelling the dialog still passes through Out, so the opened random file is
				' closed.
				GoTo Out
			End If

			Me.Text = " Sending to printer..."
			' For example, a stop number of 250 gives 3, so record 7 appears as 007.
			LenPSN = Len(CStr(PrintStopNum))
			RndKayitNo = PrintStartNum
			count = 0
			sayfa = 1
			' PrintPage runs once per page. The random file is closed only after Print returns.
			PrintDocument1.Print()
		End If
Out: 
		FileClose(DosyaNo)
		Me.Text = " Random Combinations List"
Fin: 
		Text1.Focus()
		Exit Sub
PrinterError:
		Beep()
		MsgBox("Printer is not ready !", MsgBoxStyle.OkOnly, "! ERROR !")
		Resume Next
WriteError:
		' With no argument, FileClose closes every file opened through FileOpen, including both
		' the random and text files.
		FileClose()
		Beep()
		MsgBox(Err.Description, MsgBoxStyle.Exclamation, "! ERROR !")
		Resume Next
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	Private Sub frmRLPrint_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		If KeyCode = System.Windows.Forms.Keys.Escape Then
			Me.Close()
		ElseIf KeyCode = System.Windows.Forms.Keys.F1 Then 
			Command1_Click(Command1, New System.EventArgs())
		ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then 
			Beep()
			MsgBox("F1= Print/Write" & Chr(13) & Chr(13) & "ESC= Close", MsgBoxStyle.OKOnly, " FUNCTION KEYS")
		End If
	End Sub
	
	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Enter moves focus on to the stop box; other keys pass through unchanged.
		If KeyAscii = 13 Then Text2.Focus()
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 13 Then Command1.Focus()
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	''' <summary>
	''' Writes SKORLOTO.TXT one byte at a time at explicit positions. son1 holds the bytes written
	''' so far, so each new line fills positions son1+1 through son1+its length.
	''' </summary>
	Private Sub WriteRandomCList()
		Dim PK, son1 As Integer
		Dim DosyaNo2 As Short
		Dim C As New VB6.FixedLengthString(1)
		' Binary writes only overwrite positions, so an older, longer file would leave stale bytes
		' at its end unless it is deleted first.
		If Dir("SKORLOTO.TXT") = "SKORLOTO.TXT" Then Kill("SKORLOTO.TXT")
		LenPSN = Len(CStr(PrintStopNum))
		DosyaNo2 = FreeFile
		FileOpen(DosyaNo2, "SKORLOTO.TXT", OpenMode.Binary, , , 1)
		txtDocument = "< SKORLOTO 2005 Randomizer >" & Chr(13) & Chr(10) & "6/49 Random Combinations List [ " & Date.Now & " ]" & Chr(13) & Chr(10) & Chr(13) & Chr(10)
		' son1 starts at the header length; a 60-byte header, for example, puts the first record
		' line at position 61.
		Q = Len(txtDocument) : son1 = Q
        Me.Text = " Writing into TXT file..."
        For Q = 1 To son1
            C.Value = Mid(txtDocument, Q, 1)
            FilePut(DosyaNo2, C.Value, Q)
            Me.Text = " BYTE= " & Q
        Next Q
        For RndKayitNo = PrintStartNum To PrintStopNum
            StrKayitNo = RndKayitNo
            Q = LenPSN - Len(StrKayitNo)
            If Q > 0 Then
                ' The loop limit is read once at entry, so reusing Q as the counter still runs the
                ' pad count; for example, LenPSN 3 and record 42 give one zero, "042".
                For Q = 1 To Q
                    StrKayitNo = "0" & StrKayitNo
                Next Q
            End If
            FileGet(DosyaNo, Kolon, RndKayitNo)
            With Kolon
                ' The sum is padded to three digits and each number to two; for example,
                ' 1+2+3+4+5+6 = 21 becomes "021", and 7 becomes "07".
                CSUM = .Sayi1 + .Sayi2 + .Sayi3 + .Sayi4 + .Sayi5 + .Sayi6
                StrSayi(0) = CSUM
                If Len(StrSayi(0)) < 3 Then StrSayi(0) = "0" & StrSayi(0)
                StrSayi(1) = .Sayi1
                StrSayi(2) = .Sayi2
                StrSayi(3) = .Sayi3
                StrSayi(4) = .Sayi4
                StrSayi(5) = .Sayi5
                StrSayi(6) = .Sayi6
                For Q = 1 To 6
                    If Len(StrSayi(Q)) < 2 Then StrSayi(Q) = "0" & StrSayi(Q)
                Next Q
                txtDocument = "Draw " & StrKayitNo & " - " & StrSayi(1) & ", " & StrSayi(2) & ", " & StrSayi(3) & ", " & StrSayi(4) & ", " & StrSayi(5) & ", " & StrSayi(6) & "  [" & StrSayi(0) & "]" & Chr(13) & Chr(10)
                For PK = son1 + 1 To son1 + Len(txtDocument)
                    C.Value = Mid(txtDocument, PK - son1, 1)
                    FilePut(DosyaNo2, C.Value, PK)
                Next PK
                ' After the loop, PK is one past the last position written.
                Me.Text = " BYTE= " & PK
                son1 = son1 + Len(txtDocument)
            End With
        Next RndKayitNo
        ' The count is inclusive; for example, records 5 to 12 give 8.
        txtDocument = Chr(13) & Chr(10) & "< Total " & CStr(1 + PrintStopNum - PrintStartNum) & " combinations. >" & Chr(13) & Chr(10)
        For PK = son1 + 1 To son1 + Len(txtDocument)
            C.Value = Mid(txtDocument, PK - son1, 1)
            FilePut(DosyaNo2, C.Value, PK)
            Me.Text = " BYTE= " & PK
        Next PK
        FileClose(DosyaNo2)
        Me.Text = " Random Combinations List"
        ' RndKayitNo is reused here for the file size, since the write path no longer needs it.
        RndKayitNo = FileLen("SKORLOTO.TXT")
        Beep()
        MsgBox(Str(RndKayitNo) & " bytes have been written into " & Chr(34) & "SKORLOTO.TXT" & Chr(34) & " file.", , "SKORLOTO 2005 Randomizer")
    End Sub
	
	Private Sub frmRLPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If KLTDY = True Then
			Label4.Text = "Writing into SKORLOTO.TXT file..."
			Command1.Text = "Write"
		Else
			Label4.Text = "Sending to printer..."
			Command1.Text = "Print"
		End If
		' The stop box defaults to the last record, so the whole file is selected by default.
		RndSonKayit = FileLen("SKORLOTO.RND") / Len(Kolon)
		Text2.Text = CStr(RndSonKayit)
	End Sub
	
	Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
		Dim leftMargin, topMargin As Single
		Dim linesPerPage As Single = 0
		Dim yPos As Single = 0
		leftMargin = e.MarginBounds.Left
		topMargin = e.MarginBounds.Top
		Dim strPrint As String = Nothing
		Dim pFont As New Font("Microsoft Sans Serif", 11)

		linesPerPage = e.MarginBounds.Height / pFont.GetHeight(e.Graphics)

		If sayfa = 1 Then
			strPrint = "< SKORLOTO 2005.NET Randomizer >"
			yPos = topMargin

			e.Graphics.DrawString(strPrint, pFont, System.Drawing.Brushes.Black, leftMargin, yPos, New System.Drawing.StringFormat)

			strPrint = "6/49 Random Combinations List [ " & Date.Now.ToShortDateString & " ]  Page 1"
			yPos = topMargin + (2 * pFont.GetHeight(e.Graphics))
			count = 4
		Else
			strPrint = "6/49 Random Combinations List [ " & Date.Now.ToShortDateString & " ]  Page " & CStr(sayfa)
			yPos = topMargin
			count = 2
		End If
		' Draws the page number
		e.Graphics.DrawString(strPrint, pFont, System.Drawing.Brushes.Black, leftMargin, yPos, New System.Drawing.StringFormat)
		While count < linesPerPage
			strPrint = RndCLineStr(RndKayitNo)
			yPos = topMargin + (count * pFont.GetHeight(e.Graphics))
            e.Graphics.DrawString(strPrint, pFont, System.Drawing.Brushes.Black, leftMargin, yPos, New System.Drawing.StringFormat)
			count = count + 1
			' At the last record, one line is skipped, the total is drawn, and printing ends.
			' Otherwise the loop advances, and a full page returns with RndKayitNo already on the
			' next record to print.
			If RndKayitNo < PrintStopNum Then
				RndKayitNo = RndKayitNo + 1
			Else
				count = count + 1
				strPrint = "< Total " & CStr(1 + PrintStopNum - PrintStartNum) & " combinations. >"
                yPos = topMargin + (count * pFont.GetHeight(e.Graphics))
                e.Graphics.DrawString(strPrint, pFont, System.Drawing.Brushes.Black, leftMargin, yPos, New System.Drawing.StringFormat)
				e.HasMorePages = False
				pFont.Dispose()
				Return
			End If
		End While
		e.HasMorePages = True
		sayfa = sayfa + 1
		pFont.Dispose()
	End Sub
	
	''' <summary>
	''' Reads record C into Kolon and formats it with the same padding as the text file but wider
	''' spacing. It needs LenPSN set and DosyaNo open.
	''' </summary>
	Private Function RndCLineStr(ByVal C As Integer) As String
		StrKayitNo = C
		Q = LenPSN - Len(StrKayitNo)
		If Q > 0 Then
			For Q = 1 To Q
				StrKayitNo = "0" & StrKayitNo
			Next Q
		End If
		FileGet(DosyaNo, Kolon, C)
		With Kolon
			CSUM = .Sayi1 + .Sayi2 + .Sayi3 + .Sayi4 + .Sayi5 + .Sayi6
			StrSayi(0) = CSUM
			If Len(StrSayi(0)) < 3 Then StrSayi(0) = "0" & StrSayi(0)
			StrSayi(1) = .Sayi1
			StrSayi(2) = .Sayi2
			StrSayi(3) = .Sayi3
			StrSayi(4) = .Sayi4
			StrSayi(5) = .Sayi5
			StrSayi(6) = .Sayi6
			For Q = 1 To 6
				If Len(StrSayi(Q)) < 2 Then StrSayi(Q) = "0" & StrSayi(Q)
			Next Q
			RndCLineStr = "Draw " & StrKayitNo & "  -  " & StrSayi(1) & "   " & StrSayi(2) & "   " & StrSayi(3) & "   " & StrSayi(4) & "   " & StrSayi(5) & "   " & StrSayi(6) & "   [ " & StrSayi(0) & " ]"
		End With
	End Function
End Class
