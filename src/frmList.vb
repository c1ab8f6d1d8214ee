' A timer-driven form builds a block of eight lines in Label2, each line holding six values from
' GetRandomSelectedBalls, and shows one value per tick. Satir counts the lines and Sutun counts
' the columns, and Timer1_Tick reads both. Load, double-click, label click and any key except
' Escape, F1 and F10 set Satir to 0 and Sutun to 6 and then enable the timer, which starts a fresh
' block. F1 writes a header and the label text to SKORLOTO.TXT, and Escape closes the form.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmList
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Form-level counters that Timer1_Tick and AscendingSort share; SaveAsTxtFile uses its own
	''' locals.
	''' </summary>
	Dim x, y As Short
	Dim Satir, Sutun As Short
	Dim Sayi As String
	
	Private Sub frmList_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.DoubleClick
		
		Label2.Text = ""
		Satir = 0
		' Sutun = 6 makes the first tick begin a new line instead of printing a column.
		Sutun = 6
		Timer1.Enabled = True
		
	End Sub
	
	Private Sub frmList_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As Short = eventArgs.KeyCode
		If KeyCode = System.Windows.Forms.Keys.Escape Then
			Me.Close()
		ElseIf KeyCode = System.Windows.Forms.Keys.F1 Then 
			Beep()
			If Label2.Text <> "" Then
				'Write to txt file
				SaveAsTxtFile()
			End If
		ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then 
			Beep()
			MsgBox("FUNCTION KEYS : " & Chr(13) & Chr(13) & "F1= Write into SKORLOTO.TXT file" & Chr(13) & Chr(13) & "F10= Help" & Chr(13) & Chr(13) & "ESC= Close" & Chr(13) & Chr(13) & "Other Keys= Show New Page/Coupon", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Randomizer")
		Else
			'Control-> Yeni kupon göstermek için
			Label2.Text = ""
			Satir = 0
			Sutun = 6
			Timer1.Enabled = True
		End If
	End Sub
	
	Private Sub frmList_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Satir = 0
		Sutun = 6
		Timer1.Enabled = True
		
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		'Yeni Kupon yaratılıyor.....
		
		' ----------  Kupona Numara Dizilmesi------------
		' 6. numara dizildiyse yeni satıra atla
		If Sutun = 6 Then
			' After the eighth line has been filled, the timer stops and Satir resets.
			If Satir = 8 Then
				Satir = 0
				Timer1.Enabled = False
				Label2.Text = Label2.Text & Chr(13) & Chr(10)
				Exit Sub 'suanki işlemi bitir
			Else
				' Sutun restarts at 0, so the next six ticks print columns 1 to 6.
				Sutun = 0
				'  Satırı bir artır
				Satir = Satir + 1
				Label2.Text = Label2.Text & Chr(13) & Chr(10) & " Draw " & CStr(Satir) & " - "
				
				For x = 1 To 6
					Numara(x) = GetRandomSelectedBalls(x) 'Kupon numarası seç
				Next 
				' ----------  Kuponda tekrarlayan bir numara varsa, yenisini bul
				
				For x = 1 To 5
					
					For y = x + 1 To 6
						' Each duplicate is redrawn until it differs from Numara(x).
						Do While Numara(y) = Numara(x)
							Numara(y) = GetRandomSelectedBalls(y)
							x = 1
						Loop 
					Next 
				Next 
				
				' ---------- Numaraları Sırala (kabarcık (bubble) sort)
				
				AscendingSort()
				
			End If
			
		Else
			
			'Kolonlara sıralı biçimde sayılar yazdırılıyor
			Sutun = Sutun + 1
			If Sutun = 1 Then Beep()
			
			' Single digits get a leading zero; for example, 7 becomes "07".
			Sayi = CStr(Numara(Sutun))
			If Len(Sayi) < 2 Then
				Sayi = "0" & Sayi
			End If
			Label2.Text = Label2.Text & " " & Sayi & " "
		End If
		
	End Sub

	Private Sub AscendingSort()
        Dim TempNumber As Short

		' Six passes of adjacent swaps over positions 1 to 6 sort Numara in ascending order; for
		' example, 9,3 becomes 3,9 in the first pass.
		For x = 1 To 6
			For y = 1 To 5
				If Numara(y) > Numara(y + 1) Then
					TempNumber = Numara(y)
					Numara(y) = Numara(y + 1)
					Numara(y + 1) = TempNumber
				End If
			Next 
		Next 
		
	End Sub

	Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
		Label2.Text = ""
		Satir = 0
		Sutun = 6
		Timer1.Enabled = True
	End Sub
	
	Private Sub SaveAsTxtFile()
		Dim x As Short
		Dim i As Integer
		Dim TheFreeFile As Short
		Dim TheFILE_LENGTH As Integer
		Dim TheString As String
		Dim y As New FixedLengthString(1)
		
		' The old file is removed because Binary mode writes at positions without truncating, so a
		' longer earlier file would keep its tail.
		If Dir("SKORLOTO.TXT") = "SKORLOTO.TXT" Then Kill("SKORLOTO.TXT")
		
		TheFreeFile = FreeFile()
		FileOpen(TheFreeFile, "SKORLOTO.TXT", OpenMode.Binary, OpenAccess.Default)
		
		TheString = "< SKORLOTO 2005.NET Randomizer >" & Chr(13) & Chr(10) & "6/49 Lottery Draws [ " & Date.Now & " ]" & Chr(13) & Chr(10) & Chr(13) & Chr(10)
		'The first part of string (Head) is written (...bytes)
		For x = 1 To Len(TheString)
			y.Value = Mid(TheString, x, 1)
			' x is a 1-based byte position, so each character of the header lands at its own
			' offset.
			FilePut(TheFreeFile, y.Value, x, False)
			Me.Text = " BYTE= " & CStr(x) ' For checking bytes
		Next 
		
		' Now complete string (all coupons and dates...) is written
		For i = Len(TheString) + 1 To Len(TheString) + Len(Label2.Text)
			' The label text starts just after the header, so i - Len(TheString) maps back to
			' label index 1, 2, and so on.
			y.Value = Mid(Label2.Text, i - Len(TheString), 1)
			FilePut(TheFreeFile, y.Value, i, False)
			Me.Text = " BYTE= " & CStr(i)
		Next 
		
		FileClose(TheFreeFile)
		Me.Text = " www.skorloto.example"
		' The length is read after FileClose, so it reflects everything that was written.
		TheFILE_LENGTH = FileLen("SKORLOTO.TXT")
		Beep()
		MsgBox(Str(TheFILE_LENGTH) & " bytes have been written into" & Chr(34) & "SKORLOTO.TXT" & Chr(34) & " file.", MsgBoxStyle.OkOnly, "SKORLOTO 2005.NET Randomizer")
	End Sub
End Class
