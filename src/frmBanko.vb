''' <summary>
''' Banko selection window: balls 1 to 49 as labels, black when chosen and gray when not. At most
''' five balls may be chosen, as LoadBanko in frmLoto keeps 1 to 5.
''' </summary>
Friend Class frmBanko
	Inherits System.Windows.Forms.Form
	Dim x, y As Short
	''' <summary>
	''' Indexed by ball number; True means chosen as banko. Index 0 is not used.
	''' </summary>
	Dim BankoSelect(49) As Boolean

	''' <summary>
	''' Makes the 49 ball labels, ten to a row, and shows the current banko balls as chosen.
	''' </summary>
	Private Sub frmBanko_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		For x = 1 To Banko(0)
			BankoSelect(Banko(x)) = True
		Next x
		For x = 1 To 49
			Dim Ball As New Label
			Ball.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold)
			Ball.Location = New Point(5 + ((x - 1) Mod 10) * 28, 8 + ((x - 1) \ 10) * 28)
			Ball.Size = New Size(27, 27)
			Ball.Tag = x
			Ball.Text = CStr(x)
			Ball.TextAlign = ContentAlignment.MiddleCenter
			Ball.ForeColor = If(BankoSelect(x), Color.Black, Color.Gray)
			AddHandler Ball.Click, AddressOf Ball_Click
			Me.Controls.Add(Ball)
		Next x
	End Sub

	''' <summary>
	''' Toggles the clicked ball. A sixth banko ball is refused and stays gray.
	''' </summary>
	Private Sub Ball_Click(ByVal sender As Object, ByVal e As System.EventArgs)
		Dim Ball As Short = sender.Tag
		If Not BankoSelect(Ball) Then
			y = 0
			For x = 1 To 49
				If BankoSelect(x) Then y = y + 1
			Next x
			If y >= 5 Then
				Beep()
				MsgBox("You can select 5 banko balls, at most !", MsgBoxStyle.Exclamation, " SKORLOTO 2005.NET Randomizer")
				Exit Sub
			End If
		End If
		BankoSelect(Ball) = Not BankoSelect(Ball)
		sender.ForeColor = If(BankoSelect(Ball), Color.Black, Color.Gray)
	End Sub

	''' <summary>
	''' Puts the chosen balls into Banko in ascending order and takes them out of the bag, as
	''' LoadBanko does: matches are marked -1, then the bag is packed.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click 'Apply
		y = 0
		For x = 1 To 49
			If BankoSelect(x) Then
				y = y + 1
				Banko(y) = x
			End If
		Next x
		Banko(0) = y
		If Bag(0) > 0 And Banko(0) > 0 Then
			For x = 1 To Bag(0)
				For y = 1 To Banko(0)
					If Bag(x) = Banko(y) Then Bag(x) = -1
				Next y
			Next x
			y = 0
			For x = 1 To Bag(0)
				If Bag(x) > 0 Then y = y + 1 : Bag(y) = Bag(x)
			Next x
			Bag(0) = y
		End If
		Beep()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click 'Close
		Me.Close()
	End Sub

	''' <summary>
	''' Applies the selection and writes it into SKORLOTO.DAT as LoadBanko reads it: 2-byte Short
	''' records, record 51 the count and records 52 onward the balls. Records 1 to 50, the bag that
	''' frmBalls saves, are left as they are.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click 'Save
		Beep()
		If MsgBox("Do you want to save banko selection into SKORLOTO.DAT file ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Randomizer") = MsgBoxResult.Yes Then
			Command1_Click(Command1, New System.EventArgs())
			DosyaNo = FreeFile()
			FileOpen(DosyaNo, "SKORLOTO.DAT", OpenMode.Random, , , 2)
			For x = 0 To Banko(0)
				y = Banko(x)
				FilePut(DosyaNo, y, 51 + x)
			Next x
			FileClose(DosyaNo)
			Beep()
			MsgBox("Banko balls have been saved into SKORLOTO.DAT file", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Randomizer")
		End If
	End Sub

	Private Sub frmBanko_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		If eventArgs.KeyCode = System.Windows.Forms.Keys.Escape Then Me.Close()
	End Sub
End Class
