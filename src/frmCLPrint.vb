' Lets the user pick a range of record numbers from the random-access file SKORLOTO.LST and either
' writes those records as text lines into SKORLOTO.TXT or prints them, depending on KLTDY.
' Command1_Click, which F1 also runs, checks the range against the record count and opens the .LST
' file under DosyaNo. It then calls WriteCombinationList or starts PrintDocument1, whose PrintPage
' handler takes one formatted line per record from CombinationLineStr. Both paths read records
' into Kolon through the open DosyaNo, so the file must stay open until writing or printing
' returns. Record position, page number and line slot sit in form fields so they carry over
' between PrintPage calls.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmCLPrint
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' KayitNo holds the record to print next, and it keeps that value between PrintPage calls. At
	''' the end of WriteCombinationList it is reused to hold the text file's size in bytes.
	''' </summary>
	Dim KayitNo As Integer 'print ifadesi kullanilan degiskenler
    Dim PrintStartNum As Integer
    Dim PrintStopNum As Integer
    Dim SonKayit As Integer
    ''' <summary>
    ''' LenPSN is the digit count of the stop number, used to zero-pad every record number to one
    ''' width. For example, a stop of 1500 gives 4, so record 7 shows as "0007".
    ''' </summary>
    Dim CSUM, LenPSN As Short
    Dim Q As Short
    ''' <summary>
    ''' count is the line slot on the current printed page, measured in font heights below the top
    ''' margin.
    ''' </summary>
    Dim count As Integer
    ''' <summary>
    ''' sayfa is the page number, which PrintPage increases each time it asks for another page.
    ''' </summary>
    Dim sayfa As Integer
	Dim StrKayitNo As String
    ''' <summary>
    ''' Slot 0 holds the six-number sum and slots 1 to 6 hold the numbers themselves, all as padded
    ''' text.
    ''' </summary>
    Dim StrSayi(6) As String
    Dim txtDocument As String
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		' Val turns non-numeric text into 0, so "abc" becomes 0 and then fails the beginning
		' check. Text such as "12abc" reads as 12.
		PrintStartNum = CInt(Val(Text1.Text)) 'text kutularini okuma
		PrintStopNum = CInt(Val(Text2.Text))
		' Str puts a leading space before positive numbers, so the boxes show " 12" after a click.
		Text1.Text = Str(PrintStartNum) 'sonra tekrar kutulara cekmek icin
		Text2.Text = Str(PrintStopNum)
		
        Beep() 'speaker()
		
		If KLTDY = True Then 'combination list to text file
            If MsgBox("Do you want to write combination list into SKORLOTO.TXT file ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Randomizer") = MsgBoxResult.Yes Then
                ' The record count is the file length divided by the record length. For example, a
                ' 1200-byte file with 12-byte records gives 100, so valid numbers run from 1 to
                ' 100.
                SonKayit = CInt(FileLen("SKORLOTO.LST") / Len(Kolon))
                ' If the beginning number is invalid, no Exit Sub follows, so control falls
                ' through to Text1.Focus below.
                If (PrintStartNum < 1) Or (PrintStartNum > SonKayit) Then
                    Beep()
                    MsgBox("INVALID beginning number !", MsgBoxStyle.Exclamation, "! ERROR !")
                Else
                    ' The stop number must lie between the start and the last record. When it does
                    ' not, focus moves to Text2 and the handler returns early.
                    If (PrintStopNum < PrintStartNum) Or (PrintStopNum > SonKayit) Then
                        Beep()
                        MsgBox("INVALID finishing number !", MsgBoxStyle.Exclamation, "! ERROR !")
                        Text2.Focus()
                        Exit Sub
                    Else
                        DosyaNo = FreeFile()
                        FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
                        ' A failed write shows its cause, closes the files it left open and goes
                        ' on with the FileClose below.
                        On Error GoTo WriteError
                        ' WriteCombinationList reads its records through DosyaNo, so the file is
                        ' opened just before the call and closed just after it.
                        WriteCombinationList()
                        FileClose(DosyaNo)
                        Me.Text = " Combination List"
                    End If
                End If
            End If
		Else 'printing
            If MsgBox("Do you want to print combination list ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "SKORLOTO 2005 Randomizer") = MsgBoxResult.Yes Then
                SonKayit = CInt(FileLen("SKORLOTO.LST") / Len(Kolon))
                If (PrintStartNum < 1) Or (PrintStartNum > SonKayit) Then
                    Beep()
                    MsgBox("INVALID beginning number !", MsgBoxStyle.Exclamation, "! ERROR !")
                Else
                    If (PrintStopNum < PrintStartNum) Or (PrintStopNum > SonKayit) Then
                        Beep()
                        MsgBox("INVALID finishing number !", MsgBoxStyle.Exclamation, "! ERROR !")
                        Text2.Focus()
                        Exit Sub
                    Else
                        DosyaNo = FreeFile()
                        FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
                        ' From here on, any run-time error in the print branch shows the printer
                        ' message and resumes at the next statement.
                        On Error GoTo Man_no_print_device
                        Me.Text = " Preparing to print..."
                        If (PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                            PrintDialog1.Document = PrintDocument1

                            Me.Text = " Sending to printer..."

                            ' The print state is reset before Print, because each Print raises
                            ' PrintPage again and again, and every call continues from these
                            ' fields.
                            LenPSN = Len(CStr(PrintStopNum))
                            KayitNo = PrintStartNum
                            count = 0
                            sayfa = 1

                            PrintDocument1.Print()
                        End If

                        ' The .LST file is closed only after Print returns, since
                        ' CombinationLineStr reads from it during every page.
                        FileClose(DosyaNo)
                        Me.Text = " Combination List"
                    End If
                End If
            End If

		End If
		Text1.Focus()
		Exit Sub
' This handler is reached only through the print branch's On Error.
Man_no_print_device: 
		Beep()
		MsgBox("Printer is not ready !", , "! ERROR !")
		Resume Next
WriteError:
		FileClose()
		Beep()
		MsgBox(Err.Description, MsgBoxStyle.Exclamation, "! ERROR !")
		Resume Next
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	Private Sub frmCLPrint_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode

		Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
            ' F1 runs the same code as clicking Command1.
            Case System.Windows.Forms.Keys.F1 'F1 tusuna basildiginda kaz Command1.Click event procu
                Command1_Click(Command1, New System.EventArgs())
            Case System.Windows.Forms.Keys.F10 'F10 tusuna basildiginda kaz
                Beep()
                MsgBox("F1= Print/Write" & Chr(13) & Chr(13) & "ESC= Close", MsgBoxStyle.OkOnly, " FUNCTION KEYS")
		End Select
	End Sub
	
	
	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Enter in the beginning box moves focus to the finishing box. The key character is
            ' handed back unchanged.
            Case 13
                Text2.Focus()
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Enter in the finishing box moves focus to the Print/Write button.
            Case 13
                Command1.Focus()
        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	

    ''' <summary>
    ''' Builds SKORLOTO.TXT byte by byte, with a header, one line per record in the chosen range,
    ''' and a total line. Konum counts the bytes already written, so each new string lands right
    ''' after the last one.
    ''' </summary>
    Private Sub WriteCombinationList()

        Dim OneChar As New VB6.FixedLengthString(1)
        Dim TxtNo As Short
        Dim ITER As Integer
        Dim Konum As Integer

        ' Any old text file is deleted first, because Binary mode writes over bytes in place and
        ' would leave the old tail behind a shorter new text.
        If Dir("SKORLOTO.TXT") = "SKORLOTO.TXT" Then
            Kill("SKORLOTO.TXT")
        End If

        LenPSN = Len(CStr(PrintStopNum))

        TxtNo = FreeFile()
        ' A record length of 1 makes every FilePut position a single byte offset, starting at 1.
        FileOpen(TxtNo, "SKORLOTO.TXT", OpenMode.Binary, , , 1)

        txtDocument = "< SKORLOTO 2005 Randomizer >" & Chr(13) & Chr(10) & _
                            "6/49 Combination List [ " & Now & " ]" & Chr(13) & Chr(10) & Chr(13) & Chr(10)

        Q = Len(txtDocument)
        Konum = Q

        Me.Text = " Writing into TXT file..."

        For ITER = 1 To Q
            ' Each character is wrapped in a one-character fixed-length string, so FilePut writes
            ' exactly one byte at position ITER.
            OneChar.Value = Mid(txtDocument, ITER, 1)
            FilePut(TxtNo, OneChar.Value, ITER)
            Me.Text = " BYTE= " & CStr(ITER)
        Next ITER

        For KayitNo = PrintStartNum To PrintStopNum

            StrKayitNo = CStr(KayitNo)
            ' When the number is already as long as LenPSN, Q is 0 or less and no zeros are added.
            Q = LenPSN - Len(StrKayitNo)
            If Q > 0 Then
                For Q = 1 To Q
                    StrKayitNo = "0" & StrKayitNo
                Next Q
            End If

            ' This reads record KayitNo from the .LST file opened by Command1_Click.
            FileGet(DosyaNo, Kolon, KayitNo)

            ' The sum is padded to three digits only when it has fewer. For example, 21 becomes
            ' "021".
            CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
            StrSayi(0) = CStr(CSUM)
            If Len(StrSayi(0)) < 3 Then
                StrSayi(0) = "0" & StrSayi(0)
            End If
            StrSayi(1) = CStr(Kolon.Sayi1)
            StrSayi(2) = CStr(Kolon.Sayi2)
            StrSayi(3) = CStr(Kolon.Sayi3)
            StrSayi(4) = CStr(Kolon.Sayi4)
            StrSayi(5) = CStr(Kolon.Sayi5)
            StrSayi(6) = CStr(Kolon.Sayi6)

            For Q = 1 To 6
                ' Single-digit numbers get one leading zero, so 5 becomes "05" and the columns
                ' line up.
                If Len(StrSayi(Q)) < 2 Then
                    StrSayi(Q) = "0" & StrSayi(Q)
                End If
            Next Q

            ' With stop 1500, record 7 and numbers 5, 12, 19, 23, 31 and 44, the line reads "Draw
            ' 0007 - 05, 12, 19, 23, 31, 44  [134]" followed by CR LF.
            txtDocument = "Draw " & StrKayitNo & " - " & StrSayi(1) & ", " & StrSayi(2) & ", " & StrSayi(3) & ", " & StrSayi(4) & ", " & StrSayi(5) & ", " & StrSayi(6) & " " & " [" & StrSayi(0) & "]" & Chr(13) & Chr(10)

            For ITER = (Konum + 1) To (Konum + Len(txtDocument))
                OneChar.Value = Mid(txtDocument, ITER - Konum, 1)
                FilePut(TxtNo, OneChar.Value, ITER)
            Next ITER
            Me.Text = " BYTE= " & CStr(ITER)

            ' Konum moves past the line just written, so the next line starts at the following
            ' byte.
            Konum = Konum + Len(txtDocument)

        Next KayitNo

        ' The total counts both ends of the range. For example, records 3 to 10 give 8.
        txtDocument = Chr(13) & Chr(10) & _
                       "< Total " & CStr(1 + PrintStopNum - PrintStartNum) & " combinations. >" & Chr(13) & Chr(10)

        For ITER = Konum + 1 To (Konum + Len(txtDocument))
            OneChar.Value = Mid(txtDocument, ITER - Konum, 1)
            FilePut(TxtNo, OneChar.Value, ITER)
            Me.Text = " BYTE= " & CStr(ITER)
        Next ITER

        FileClose(TxtNo)
        Me.Text = " Combination List"

        ' diskteki boyut
        KayitNo = CInt(FileLen("SKORLOTO.TXT"))
        Beep()
        MsgBox(Str(KayitNo) & " bytes have been written into " & Chr(34) & "SKORLOTO.TXT" & Chr(34) & " file.", MsgBoxStyle.OkOnly, "SKORLOTO 2005 Randomizer")

    End Sub

    ''' <summary>
    ''' The button and label text follow KLTDY, matching the branch that Command1_Click will take.
    ''' The finishing box starts at the last record number.
    ''' </summary>
    Private Sub frmCLPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' System.Windows.Forms.Form.Load olayı: Load olayına isteğe bağlı kodlarınızı ekleyin.
        If KLTDY = True Then
            Label4.Text = "Writing into SKORLOTO.TXT file..."
            Command1.Text = "Write"
        Else
            Label4.Text = "Sending to printer..."
            Command1.Text = "Print"
        End If

        SonKayit = CInt(FileLen("SKORLOTO.LST") / Len(Kolon))
        Text2.Text = CStr(SonKayit)
    End Sub

    ''' <summary>
    ''' Draws one page for each call, with a header followed by combination lines until the page's
    ''' line slots run out or the range ends. It sets HasMorePages so that the print engine calls it
    ''' again for the next page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage


        Dim MargX, MargY, linesPerPage As Single
        Dim printString As String = Nothing
        Dim linePositionY As Single = 0

        MargX = e.MarginBounds.Left
        MargY = e.MarginBounds.Top

        ' Measure each page.
        Dim printFont As New System.Drawing.Font("Microsoft Sans Serif", 11)
        ' Lines per page is the margin height divided by the font height. For example, 900 / 18
        ' gives 50 slots, numbered 0 to 49.
        linesPerPage = e.MarginBounds.Height / printFont.GetHeight(e.Graphics)

        ' Page 1 has a title at slot 0 and the list header at slot 2, so records start at slot 4.
        ' Later pages have only the header at slot 0, so records start at slot 2.
        If sayfa = 1 Then
            printString = "< SKORLOTO 2005.NET Randomizer >"
            linePositionY = MargY
            e.Graphics.DrawString(printString, printFont, System.Drawing.Brushes.Black, MargX, linePositionY, New StringFormat)
            printString = "6/49 Combination List [ " & Now.ToShortDateString & " ]" & "  Page 1"
            linePositionY = MargY + 2 * printFont.GetHeight(e.Graphics)
            count = 4
        Else
            printString = "6/49 Combination List [ " & Now.ToShortDateString & " ]" & "  Page " & sayfa
            linePositionY = MargY
            count = 2
        End If

        e.Graphics.DrawString(printString, printFont, System.Drawing.Brushes.Black, MargX, linePositionY, New StringFormat)

        ' Hesaplanan her bir sayfa çizgisini yazdırın.

        While count < linesPerPage
            printString = CombinationLineStr(KayitNo)
            linePositionY = MargY + count * printFont.GetHeight(e.Graphics)
            e.Graphics.DrawString(printString, printFont, System.Drawing.Brushes.Black, MargX, linePositionY, New StringFormat)
            count = count + 1

            ' Once the last record is drawn, one slot is skipped and the total line is drawn.
            ' Printing then stops without asking for another page.
            If KayitNo < PrintStopNum Then
                KayitNo = KayitNo + 1
            Else
                count = count + 1
                printString = "< Total " & CStr(1 + PrintStopNum - PrintStartNum) & " combinations. >"
                linePositionY = MargY + count * printFont.GetHeight(e.Graphics)
                e.Graphics.DrawString(printString, printFont, System.Drawing.Brushes.Black, MargX, linePositionY, New StringFormat)
                e.HasMorePages = False
                printFont.Dispose()
                Return
            End If

        End While

        ' Daha fazla çizgi varsa, sayfalar arasında ilerleyin.
        If count >= linesPerPage Then
            e.HasMorePages = True
            sayfa = sayfa + 1
        End If
        printFont.Dispose()

    End Sub

    ''' <summary>
    ''' Reads record C into Kolon and formats it as a print line, using the same padding rules as
    ''' the text file with wider spacing and a bracketed sum. It shares the StrKayitNo, StrSayi and
    ''' Q fields with WriteCombinationList.
    ''' </summary>
    Private Function CombinationLineStr(ByVal C As Integer) As String

        StrKayitNo = CStr(C)
        Q = LenPSN - Len(StrKayitNo)
        If Q > 0 Then
            For Q = 1 To Q
                StrKayitNo = "0" & StrKayitNo
            Next Q
        End If

        ' This depends on DosyaNo still being open from Command1_Click while printing runs.
        FileGet(DosyaNo, Kolon, C)

        CSUM = Kolon.Sayi1 + Kolon.Sayi2 + Kolon.Sayi3 + Kolon.Sayi4 + Kolon.Sayi5 + Kolon.Sayi6
        StrSayi(0) = CStr(CSUM)
        If Len(StrSayi(0)) < 3 Then
            StrSayi(0) = "0" & StrSayi(0)
        End If
        StrSayi(1) = CStr(Kolon.Sayi1)
        StrSayi(2) = CStr(Kolon.Sayi2)
        StrSayi(3) = CStr(Kolon.Sayi3)
        StrSayi(4) = CStr(Kolon.Sayi4)
        StrSayi(5) = CStr(Kolon.Sayi5)
        StrSayi(6) = CStr(Kolon.Sayi6)

        For Q = 1 To 6
            If Len(StrSayi(Q)) < 2 Then
                StrSayi(Q) = "0" & StrSayi(Q)
            End If
        Next Q

        Return ("Draw " & StrKayitNo & "  -  " & StrSayi(1) & "   " & StrSayi(2) & "   " & StrSayi(3) & "   " & StrSayi(4) & "   " & StrSayi(5) & "   " & StrSayi(6) & "   [ " & StrSayi(0) & " ]")

    End Function
End Class
