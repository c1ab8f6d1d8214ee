''' <summary>
''' Generates SKORLOTO.LST by random method: each combination is drawn as the main window's Draw
''' draws it, then sorted ascending.
''' </summary>
Friend Class frmRnd
	Inherits System.Windows.Forms.Form

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click 'Generate
		Dim Adet, KayitNo As Integer
		Dim x, y As Short
		Dim Top(6) As Short
		Adet = CInt(Val(Text1.Text))
		Beep()
		If Adet < 1 Then
			MsgBox("INVALID number of combinations !", MsgBoxStyle.Exclamation, "! ERROR !")
			Exit Sub
		End If
		' The same check as the main window's Draw: an empty bag means all 49 balls.
		If Bag(0) > 0 And Bag(0) + Banko(0) < 6 Then
			MsgBox("You must select 6 balls at least!", MsgBoxStyle.Exclamation, " ! Ball Selection Mistake !")
			Exit Sub
		End If
		If MsgBox("Do you want to generate " & CStr(Adet) & " combinations into SKORLOTO.LST file ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Randomizer") = MsgBoxResult.No Then Exit Sub
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		' The old list is kept as SKORLOTO.OLD, and deleting it leaves no tail of a longer list.
		If Dir("SKORLOTO.LST") = "SKORLOTO.LST" Then
			FileCopy("SKORLOTO.LST", "SKORLOTO.OLD")
			Kill("SKORLOTO.LST")
		End If
		Randomize()
		DosyaNo = FreeFile()
		FileOpen(DosyaNo, "SKORLOTO.LST", OpenMode.Random, , , Len(Kolon))
		For KayitNo = 1 To Adet
			For x = 1 To 6
				Top(x) = GetRandomSelectedBalls(x)
				' A repeated ball is drawn again, and the scan starts over.
				y = 1
				Do While y < x
					If Top(y) = Top(x) Then
						Top(x) = GetRandomSelectedBalls(x)
						y = 1
					Else
						y = y + 1
					End If
				Loop
			Next x
			Array.Sort(Top, 1, 6)
			Kolon.Referans = 0
			Kolon.Sayi1 = Top(1)
			Kolon.Sayi2 = Top(2)
			Kolon.Sayi3 = Top(3)
			Kolon.Sayi4 = Top(4)
			Kolon.Sayi5 = Top(5)
			Kolon.Sayi6 = Top(6)
			FilePut(DosyaNo, Kolon, KayitNo)
		Next KayitNo
		FileClose(DosyaNo)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Beep()
		If Adet > 1 Then
			MsgBox(Str(Adet) + " combinations have been saved into 'SKORLOTO.LST' file.", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Randomizer")
		Else
			MsgBox("1 combination has been saved into 'SKORLOTO.LST' file.", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Randomizer")
		End If
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click 'Close
		Me.Close()
	End Sub

	Private Sub frmRnd_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		If eventArgs.KeyCode = System.Windows.Forms.Keys.Escape Then Me.Close()
	End Sub

	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		' Enter moves focus on to the Generate button.
		If eventArgs.KeyChar = Chr(13) Then Command1.Focus()
	End Sub
End Class
