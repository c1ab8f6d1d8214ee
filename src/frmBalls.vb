Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Ball selection window for the 6/49 bag. It works on Bag and Banko, arrays kept outside this form
''' whose element 0 holds the count. Labels 0 to 49 show each ball: hidden for banko, black when
''' selected, gray when not.
''' </summary>
Friend Class frmBalls
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Shared by all handlers as loop counters and scratch values. No handler relies on their value
	''' from an earlier call.
	''' </summary>
	Dim x,y As Short
	''' <summary>
	''' Indexed by ball number 0 to 49; True means selected, shown black. Index 0 belongs to Label0
	''' and is never put into the bag.
	''' </summary>
	Dim BallSelect(49) As Boolean
	''' <summary>
	''' Copies the selected balls into Bag. Bag(0) gets the count and Bag(1) onward the ball numbers
	''' in ascending order.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, _
                               ByVal eventArgs As System.EventArgs) _
                               Handles Command1.Click 'Apply
		' y counts the selected balls from 1 to 49. It is reset here because x and y are shared
		' fields that still hold whatever the last handler left in them, so a leftover count would
		' inflate the total.
		y = 0
		' Counting starts at 1, so a selected index 0 never enters the bag.
		For x = 1 To 49
			' Only BallSelect is read; Banko is not consulted. The count therefore relies on banko
			' entries already being False, which is how ShowBallSelection, mnuHepsi_Click and
			' mnuHicbiri_Click leave them, and hidden banko labels cannot be clicked to set them
			' again.
			If BallSelect(x) Then y = y + 1
		Next x
		' The beep sounds before the check, so it plays whether Apply is accepted or rejected.
		Beep()
        ' The selected balls plus the banko balls must reach 6. Example: with 2 banko balls at
        ' least 4 must be selected; with 6 or more banko balls any selection passes.
        If (y + Banko(0) < 6) Then
            ' The figure shown is 6 minus the banko count. This line runs only when the banko
            ' count is 5 or less, so the figure is 1 to 6. Example: 2 banko balls and 3 selected
            ' balls give 5, which is below 6, so the box asks for 4 balls at least.
            MsgBox("You must select " & (6 - Banko(0)) & " balls, at least !", MsgBoxStyle.Exclamation, " SKORLOTO 2005.NET Randomizer")
            Exit Sub
        End If
		' Bag is overwritten only after the check, so a rejected Apply leaves the previous bag.
		Bag(0) = y 		'number of membership balls in Bag
		' y is reused here as the write position into Bag, so the first selected ball lands in
		' Bag(1).
		y = 0
		For x = 1 To 49
			If BallSelect(x) Then
				y = y + 1
				' Example: with balls 4, 17 and 30 selected, Bag(0) is 3 and Bag(1) to Bag(3) hold
				' 4, 17 and 30. Those are the values Save writes and ShowBallSelection later
				' paints black.
				Bag(y) = x
			End If 
        Next x
    End Sub
	
	''' <summary>
	''' Closing does not copy the label selection into Bag. Only Apply, Save and Load change Bag, so
	''' label clicks made since the last Apply or Save are not kept in Bag.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, _
                               ByVal eventArgs As System.EventArgs) _
                               Handles Command2.Click 'Close
		Me.Close()
	End Sub
	
	''' <summary>
	''' Loads the bag from SKORLOTO.DAT in the current directory, drops banko balls from it and
	''' redraws. The layout is the one Save writes: 2-byte Short records, record 1 the count, then
	''' one ball per record.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, _
                               ByVal eventArgs As System.EventArgs) _
                               Handles Command3.Click 'Load
		' The beep plays as soon as Load is chosen, before the file is checked.
		Beep()
		' Dir returns the file name only when the file exists in the current directory.
		If Dir("SKORLOTO.DAT") = "SKORLOTO.DAT" Then
			' FileLen's result is converted to Short, so a file of 32768 bytes or more throws
			' here.
			y = FileLen("SKORLOTO.DAT")
			' A file of 2 bytes or less holds at most the count record, so it is ignored without
			' asking.
			If y > 2 Then
				' The confirmation is asked only when the file exists and is longer than 2 bytes.
				' Answering No leaves Bag, BallSelect and the labels exactly as they were.
				If MsgBox("Do you want to load balls from SKORLOTO.DAT file ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Randomizer") = MsgBoxResult.Yes Then
					' DosyaNo holds the number from FreeFile, a file number not yet in use. After
					' the FileOpen below, each exit path passes DosyaNo to FileClose, so the
					' number is released again.
					DosyaNo = FreeFile() 'dosya numarasi belirle
					' Record length 2 matches one Short per record, so record n starts at byte
					' 2*(n-1).
					FileOpen(DosyaNo, "SKORLOTO.DAT", OpenMode.Random, , , 2)
					' x is a Short, so this reads the 2-byte count from record 1.
					FileGet(DosyaNo, x, 1)
					' Rejects files shorter than the count record and 2 bytes per announced ball.
					' For example, a count of 10 needs at least 22 bytes to pass. The file is
					' closed before leaving.
					If y < 2 * (x + 1) Then
						' The beep and the message run before the close, while the file is still
						' open.
						Beep()
						MsgBox("Invalid 'SKORLOTO.DAT' file format !", MsgBoxStyle.Exclamation, "! ERROR !")
                        ' Closing on this path releases the file number. Without it the number
                        ' would stay in use and the file would stay open. Bag keeps its previous
                        ' content because nothing has been stored yet.
                        FileClose(DosyaNo) 'dosya kapat
						Exit Sub
					End If
					' A count of 0, a negative count, or one of 50 and above leaves an empty bag.
					If x > 0 Then
						' This beep sounds for any positive count, including counts of 50 and
						' above that the next test turns into an empty bag.
						Beep()
						' Within 1 to 49 the length check above has already shown that the file is
						' long enough for every announced record. Example: a count of 6 passed
						' only if the file has at least 14 bytes, so records 2 to 7 can be read.
						If x < 50 Then
							' The announced count is stored first. It is cut back below if an
							' invalid value turns up, so Bag(0) ends up counting only the values
							' actually kept.
							Bag(0) = x
							' Bag(0) is read once as the loop limit. Lowering it inside the loop
							' does not shorten the loop; the Exit For below does.
							For x = 1 To Bag(0)
								' Record x + 1 holds the x-th ball, since record 1 is the count. y
								' is a Short, so each call reads one 2-byte record. Example: the
								' third ball comes from record 4, which starts at byte 6.
								FileGet(DosyaNo, y, x + 1)
								' The first value outside 1 to 49 ends the list. Bag keeps only
								' the entries read before it, and later records are ignored.
								If y < 1 Or y > 49 Then
									' Example: a count of 5 with records holding 8, 21 and 0
									' leaves Bag(0) = 2, because x is 3 when the 0 is met.
									Bag(0) = x - 1
									Exit For
								End If
								' Values are stored without checking for repeats, so a file that
								' lists a ball twice puts it in Bag twice. Load also accepts fewer
								' than six balls, as the minimum that Apply and Save apply is not
								' checked here.
								Bag(x) = y
							Next x
							' Banko filtering runs only when there are banko balls. Otherwise the
							' list stays in file order as it was read, including any repeats.
							If Banko(0) > 0 Then
								' Balls that are also banko are marked -1 rather than removed, so
								' the outer loop's indices stay valid.
								For x = 1 To Bag(0)
                                    ' Every banko number is compared with each loaded ball, for
                                    ' Bag(0) times Banko(0) comparisons in all. After a match the
                                    ' inner loop keeps going, which is harmless because -1 matches
                                    ' no banko ball.
                                    For y = 1 To Banko(0)
                                        If (Bag(x) = Banko(y)) Then
                                            ' -1 fails the Bag(x) > 0 test in the compaction
                                            ' below, so every marked entry drops out there. Loaded
                                            ' values are 1 to 49, so -1 is the only value that
                                            ' test removes.
                                            Bag(x) = -1
                                        End If
                                    Next y
                                Next x
								' Compacts the kept entries to the front in file order. The write
								' index y never passes the read index x. Example: Bag = {5, 9, 14}
								' with Banko = {9} becomes {5, -1, 14}, then {5, 14} with Bag(0) =
								' 2.
								y = 0
								' Bag(0) still counts the marked entries at this point, so the
								' loop visits every loaded slot, including the ones set to -1.
								For x = 1 To Bag(0)
									If Bag(x) > 0 Then
										y = y + 1
										' When nothing was marked, y equals x throughout and each
										' slot is copied onto itself. Once a slot is skipped,
										' later entries shift down by one for each skipped slot.
										Bag(y) = Bag(x)
									End If 
                                Next x
								' Slots past the new count keep their old values but lie outside
								' Bag(0). ShowBallSelection reads only up to Bag(0), so the stale
								' values are never drawn.
								Bag(0) = y
								' When every loaded ball was banko, Bag(0) stays 0 and the window
								' is not redrawn.
								If y = 0 Then
                                    ' This exit closes the file itself because it skips the shared
                                    ' close and the redraw below. If the first record was already
                                    ' invalid, Bag(0) is 0 when this line is reached, so that case
                                    ' also ends here without a redraw.
                                    FileClose(DosyaNo) 'dosya kapat
									Exit Sub
								End If 
                            End If
                        Else
                            ' A count of 50 or more is treated as no balls, and no record after
                            ' the first is read.
                            Bag(0) = 0
                        End If
                    Else
                        ' A count of 0 or below is treated the same way. ShowBallSelection then
                        ' draws the empty bag with every visible label gray.
                        Bag(0) = 0
                    End If
                    ' This close is reached after a count was read and Bag was filled, or after a
                    ' bad count was replaced with 0. At this point Bag holds its final content for
                    ' the redraw.
                    FileClose(DosyaNo) 'dosya kapat
                    ' The display is rebuilt only after the file is closed.
                    ShowBallSelection()
                End If
            End If
        End If
	End Sub
	
	''' <summary>
	''' Saves the selection to SKORLOTO.DAT. It rebuilds Bag exactly as Apply does, so saving also
	''' applies the selection.
	''' </summary>
	Private Sub Command4_Click(ByVal eventSender As System.Object, _
                               ByVal eventArgs As System.EventArgs) _
                               Handles Command4.Click 'Save
        ' Unlike Apply, Save asks first and checks the selection only after the user agrees, so a
        ' No answer changes neither Bag nor the file.
        Beep()
        If MsgBox("Do you want to save selection into SKORLOTO.DAT file ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, " SKORLOTO 2005 Randomizer") = MsgBoxResult.Yes Then
            ' This count repeats the one in Apply. x and y are reused as scratch, and the reset
            ' matters because their earlier values are unrelated.
            y = 0
            For x = 1 To 49
                If BallSelect(x) Then y = y + 1
            Next x
            Beep()
            ' Same minimum as Apply. Nothing is written and Bag is untouched when it fails.
            If (y + Banko(0) < 6) Then
                MsgBox("You must select " & (6 - Banko(0)) & " balls, at least !", MsgBoxStyle.Exclamation, " SKORLOTO 2005.NET Randomizer")
                Exit Sub
            End If
            ' Bag is replaced here, before the file is opened, so Bag already holds the new
            ' selection even if opening or writing the file then throws.
            Bag(0) = y 		'number of membership balls in Bag
            y = 0
            For x = 1 To 49
                If BallSelect(x) Then
                    y = y + 1
                    Bag(y) = x
                End If 
            Next x
            ' Random access with a record length of 2 is the same layout Load reads. As a result,
            ' a saved file loads back as the same ascending list, minus any balls that are banko
            ' at load time.
            DosyaNo = FreeFile() 'dosya numarasi belirle
            ' In Random mode FileOpen creates the file when it is missing. Records are then
            ' written by number, each one in its own 2-byte slot.
            FileOpen(DosyaNo, "SKORLOTO.DAT", OpenMode.Random, , , 2)
            ' Record 1 gets the count Bag(0), and records 2 to Bag(0)+1 get the balls in ascending
            ' order.
            For x = 0 To Bag(0)
                ' Copying the value into y, a Short, makes FilePut write exactly 2 bytes for each
                ' record, which matches the record length given to FileOpen.
                y = Bag(x)
                ' At x = 0 this writes the count to record 1. Example: a bag of 4, 17 and 30
                ' writes 3 to record 1, then 4, 17 and 30 to records 2 to 4.
                FilePut(DosyaNo, y, x + 1)
            Next x
            ' Pads with zeros up to record 50, so every saved file holds 50 records, 100 bytes.
            ' Example: 8 balls fill records 2 to 9, and records 10 to 50 hold 0. Load reads only
            ' as many records as the count, so the padding is never taken as balls.
            If Bag(0) < 49 Then
                ' The loop starts right after the last ball. With all 49 balls selected, Bag(0) is
                ' 49 and the guard is False, because records 1 to 50 are already written.
                For x = (Bag(0) + 1) To 49
                    y = 0
                    FilePut(DosyaNo, y, x + 1)
                Next x
            End If 
            ' FileClose writes out the records and releases the file number before the
            ' confirmation is shown.
            FileClose(DosyaNo) 'dosya kapat
            Beep()
            ' The confirmation appears only on the path that wrote the file. The earlier exits
            ' return without a message of success.
            MsgBox("Selected balls have been saved into SKORLOTO.DAT file", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Randomizer")
        End If
    End Sub
	
	''' <summary>
	''' Works from any focused control because KeyPreview is set on the form. The function keys
	''' reuse the button and menu handlers, so they share the same checks and prompts.
	''' </summary>
	Private Sub frmBalls_KeyDown(ByVal eventSender As System.Object, _
                                 ByVal eventArgs As System.Windows.Forms.KeyEventArgs) _
                                 Handles MyBase.KeyDown
		' The key code is narrowed to Short. Option Strict Off lets the conversion happen without
		' a cast.
		Dim KeyCode As Short = eventArgs.KeyCode
		' Each test below is a separate If, so every press is checked against all of them. The key
		' codes differ, so at most one branch runs. Escape closes the form without applying the
		' selection.
		If KeyCode = System.Windows.Forms.Keys.Escape Then Me.Close()
		If KeyCode = System.Windows.Forms.Keys.F1 Then
			' F1 runs Apply, including its minimum check and warning, exactly as the button does.
			Command1_Click(Command1, New System.EventArgs())
		End If
        If KeyCode = System.Windows.Forms.Keys.F2 Then
			' F2 runs Load with both of its conditions and its confirmation.
			Command3_Click(Command3, New System.EventArgs())
		End If
        If KeyCode = System.Windows.Forms.Keys.F3 Then
			' F3 runs Save, which asks for confirmation before it counts the selection.
			Command4_Click(Command4, New System.EventArgs())
		End If
        If KeyCode = System.Windows.Forms.Keys.F4 Then
            ' F4 and F5 call the menu handlers, so the keyboard and menu routes redraw the labels
            ' in the same way.
            mnuHepsi_Click(mnuHepsi, New System.EventArgs())
        End If
        If KeyCode = System.Windows.Forms.Keys.F5 Then
            mnuHicbiri_Click(mnuHicbiri, New System.EventArgs())
        End If
        If KeyCode = System.Windows.Forms.Keys.F10 Then
            ' F10 and F11 only show message boxes and change neither Bag nor BallSelect.
            mnuFunctionKeys_Click(mnuFunctionKeys, New System.EventArgs())
        End If
        If KeyCode = System.Windows.Forms.Keys.F11 Then
            mnuNasil_Click(mnuNasil, New System.EventArgs())
        End If
	End Sub
	
	''' <summary>
	''' The key list shown here is fixed text. It has to be kept in step with the branches in
	''' frmBalls_KeyDown by hand, as nothing links the two.
	''' </summary>
	Private Sub mnuFunctionKeys_Click(ByVal eventSender As System.Object, _
                                      ByVal eventArgs As System.EventArgs) _
                                      Handles mnuFunctionKeys.Click
        Beep()
        ' The lines of the message are separated with vbCr. The box is display only and returns no
        ' choice.
        MsgBox("Bag Menu FUNCTION KEYS : " & vbCr & vbCr & "F1=  Apply (Put selected balls into the bag)" & vbCr & "F2=  Load balls from 'SKORLOTO.DAT' file" & vbCr & "F3=  Save selected balls into 'SKORLOTO.DAT' file" & vbCr & "F4=  Select all balls" & vbCr & "F5=  Unselect all balls" & vbCr & vbCr & "F10= Help" & vbCr & "F11= 'What for' & 'How to' explanation" & vbCr & vbCr & "ESC= Close", MsgBoxStyle.OkOnly, " http://www.lotto-tools.example/download/skorloto.html")
    End Sub
	
	''' <summary>
	''' Selects every ball except banko balls. Banko labels are hidden, and all others are shown and
	''' black.
	''' </summary>
	Private Sub mnuHepsi_Click(ByVal eventSender As System.Object, _
                               ByVal eventArgs As System.EventArgs) _
                               Handles mnuHepsi.Click
		' Index 0 is included, so Label0 turns black too; Apply and Save still ignore it.
		For x = 0 To 49
			' After this loop every entry is True, banko balls included. The next block clears the
			' banko entries.
			BallSelect(x) = True
		Next x
		' Banko values must be 0 to 49, as they index BallSelect.
		If Banko(0) > 0 Then
            ' Banko(0) is the count and Banko(1) to Banko(Banko(0)) are the numbers. The loop
            ' limit is read once when the loop starts.
            For x = 1 To Banko(0)
                y = Banko(x)
                ' A banko ball stays False. The block below then hides its label, and Apply and
                ' Save skip it.
                BallSelect(y) = False
            Next x
        End If
		' Each label follows the same pattern: False hides the label and makes it gray, True shows
		' it and makes it black. Unlike ShowBallSelection, this handler also shows a label again,
		' so a label hidden for a ball that is no longer banko comes back here.
		If BallSelect(0) = False Then
			Label0.ForeColor = System.Drawing.Color.Gray
			Label0.Visible = False
		Else
			Label0.Visible = True
			Label0.ForeColor = System.Drawing.Color.Black
		End If
		
		' Example: with Banko = {1, 2}, Label1 and Label2 are hidden and every other label from
		' Label0 to Label49 ends visible and black.
		If BallSelect(1) = False Then
			Label1.ForeColor = System.Drawing.Color.Gray
			Label1.Visible = False
		Else
			Label1.Visible = True
			Label1.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(2) = False Then
			Label2.ForeColor = System.Drawing.Color.Gray
			Label2.Visible = False
		Else
			Label2.Visible = True
			Label2.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(3) = False Then
			Label3.ForeColor = System.Drawing.Color.Gray
			Label3.Visible = False
		Else
			Label3.Visible = True
			Label3.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(4) = False Then
			Label4.ForeColor = System.Drawing.Color.Gray
			Label4.Visible = False
		Else
			Label4.Visible = True
			Label4.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(5) = False Then
			Label5.ForeColor = System.Drawing.Color.Gray
			Label5.Visible = False
		Else
			Label5.Visible = True
			Label5.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(6) = False Then
			Label6.ForeColor = System.Drawing.Color.Gray
			Label6.Visible = False
		Else
			Label6.Visible = True
			Label6.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(7) = False Then
			Label7.ForeColor = System.Drawing.Color.Gray
			Label7.Visible = False
		Else
			Label7.Visible = True
			Label7.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(8) = False Then
			Label8.ForeColor = System.Drawing.Color.Gray
			Label8.Visible = False
		Else
			Label8.Visible = True
			Label8.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(9) = False Then
			Label9.ForeColor = System.Drawing.Color.Gray
			Label9.Visible = False
		Else
			Label9.Visible = True
			Label9.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(10) = False Then
			Label10.ForeColor = System.Drawing.Color.Gray
			Label10.Visible = False
		Else
			Label10.Visible = True
			Label10.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(11) = False Then
			Label11.ForeColor = System.Drawing.Color.Gray
			Label11.Visible = False
		Else
			Label11.Visible = True
			Label11.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(12) = False Then
			Label12.ForeColor = System.Drawing.Color.Gray
			Label12.Visible = False
		Else
			Label12.Visible = True
			Label12.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(13) = False Then
			Label13.ForeColor = System.Drawing.Color.Gray
			Label13.Visible = False
		Else
			Label13.Visible = True
			Label13.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(14) = False Then
			Label14.ForeColor = System.Drawing.Color.Gray
			Label14.Visible = False
		Else
			Label14.Visible = True
			Label14.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(15) = False Then
			Label15.ForeColor = System.Drawing.Color.Gray
			Label15.Visible = False
		Else
			Label15.Visible = True
			Label15.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(16) = False Then
			Label16.ForeColor = System.Drawing.Color.Gray
			Label16.Visible = False
		Else
			Label16.Visible = True
			Label16.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(17) = False Then
			Label17.ForeColor = System.Drawing.Color.Gray
			Label17.Visible = False
		Else
			Label17.Visible = True
			Label17.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(18) = False Then
			Label18.ForeColor = System.Drawing.Color.Gray
			Label18.Visible = False
		Else
			Label18.Visible = True
			Label18.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(19) = False Then
			Label19.ForeColor = System.Drawing.Color.Gray
			Label19.Visible = False
		Else
			Label19.Visible = True
			Label19.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(20) = False Then
			Label20.ForeColor = System.Drawing.Color.Gray
			Label20.Visible = False
		Else
			Label20.Visible = True
			Label20.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(21) = False Then
			Label21.ForeColor = System.Drawing.Color.Gray
			Label21.Visible = False
		Else
			Label21.Visible = True
			Label21.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(22) = False Then
			Label22.ForeColor = System.Drawing.Color.Gray
			Label22.Visible = False
		Else
			Label22.Visible = True
			Label22.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(23) = False Then
			Label23.ForeColor = System.Drawing.Color.Gray
			Label23.Visible = False
		Else
			Label23.Visible = True
			Label23.ForeColor = System.Drawing.Color.Black
		End If
		
		' The blocks are written out one label at a time rather than in a loop. Adding or removing
		' a ball label therefore means editing this handler, mnuHicbiri_Click and
		' ShowBallSelection alike.
		If BallSelect(24) = False Then
			Label24.ForeColor = System.Drawing.Color.Gray
			Label24.Visible = False
		Else
			Label24.Visible = True
			Label24.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(25) = False Then
			Label25.ForeColor = System.Drawing.Color.Gray
			Label25.Visible = False
		Else
			Label25.Visible = True
			Label25.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(26) = False Then
			Label26.ForeColor = System.Drawing.Color.Gray
			Label26.Visible = False
		Else
			Label26.Visible = True
			Label26.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(27) = False Then
			Label27.ForeColor = System.Drawing.Color.Gray
			Label27.Visible = False
		Else
			Label27.Visible = True
			Label27.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(28) = False Then
			Label28.ForeColor = System.Drawing.Color.Gray
			Label28.Visible = False
		Else
			Label28.Visible = True
			Label28.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(29) = False Then
			Label29.ForeColor = System.Drawing.Color.Gray
			Label29.Visible = False
		Else
			Label29.Visible = True
			Label29.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(30) = False Then
			Label30.ForeColor = System.Drawing.Color.Gray
			Label30.Visible = False
		Else
			Label30.Visible = True
			Label30.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(31) = False Then
			Label31.ForeColor = System.Drawing.Color.Gray
			Label31.Visible = False
		Else
			Label31.Visible = True
			Label31.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(32) = False Then
			Label32.ForeColor = System.Drawing.Color.Gray
			Label32.Visible = False
		Else
			Label32.Visible = True
			Label32.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(33) = False Then
			Label33.ForeColor = System.Drawing.Color.Gray
			Label33.Visible = False
		Else
			Label33.Visible = True
			Label33.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(34) = False Then
			Label34.ForeColor = System.Drawing.Color.Gray
			Label34.Visible = False
		Else
			Label34.Visible = True
			Label34.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(35) = False Then
			Label35.ForeColor = System.Drawing.Color.Gray
			Label35.Visible = False
		Else
			Label35.Visible = True
			Label35.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(36) = False Then
			Label36.ForeColor = System.Drawing.Color.Gray
			Label36.Visible = False
		Else
			Label36.Visible = True
			Label36.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(37) = False Then
			Label37.ForeColor = System.Drawing.Color.Gray
			Label37.Visible = False
		Else
			Label37.Visible = True
			Label37.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(38) = False Then
			Label38.ForeColor = System.Drawing.Color.Gray
			Label38.Visible = False
		Else
			Label38.Visible = True
			Label38.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(39) = False Then
			Label39.ForeColor = System.Drawing.Color.Gray
			Label39.Visible = False
		Else
			Label39.Visible = True
			Label39.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(40) = False Then
			Label40.ForeColor = System.Drawing.Color.Gray
			Label40.Visible = False
		Else
			Label40.Visible = True
			Label40.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(41) = False Then
			Label41.ForeColor = System.Drawing.Color.Gray
			Label41.Visible = False
		Else
			Label41.Visible = True
			Label41.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(42) = False Then
			Label42.ForeColor = System.Drawing.Color.Gray
			Label42.Visible = False
		Else
			Label42.Visible = True
			Label42.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(43) = False Then
			Label43.ForeColor = System.Drawing.Color.Gray
			Label43.Visible = False
		Else
			Label43.Visible = True
			Label43.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(44) = False Then
			Label44.ForeColor = System.Drawing.Color.Gray
			Label44.Visible = False
		Else
			Label44.Visible = True
			Label44.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(45) = False Then
			Label45.ForeColor = System.Drawing.Color.Gray
			Label45.Visible = False
		Else
			Label45.Visible = True
			Label45.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(46) = False Then
			Label46.ForeColor = System.Drawing.Color.Gray
			Label46.Visible = False
		Else
			Label46.Visible = True
			Label46.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(47) = False Then
			Label47.ForeColor = System.Drawing.Color.Gray
			Label47.Visible = False
		Else
			Label47.Visible = True
			Label47.ForeColor = System.Drawing.Color.Black
		End If
		
		If BallSelect(48) = False Then
			Label48.ForeColor = System.Drawing.Color.Gray
			Label48.Visible = False
		Else
			Label48.Visible = True
			Label48.ForeColor = System.Drawing.Color.Black
		End If
		
		' The last label ends the pass. Bag is not touched here, so selecting all takes effect
		' only after Apply or Save.
		If BallSelect(49) = False Then
			Label49.ForeColor = System.Drawing.Color.Gray
			Label49.Visible = False
		Else
			Label49.Visible = True
			Label49.ForeColor = System.Drawing.Color.Black
		End If
	End Sub
	
	''' <summary>
	''' Clears the selection. First it marks every non-banko ball True, only to decide which labels
	''' to show. Then it paints all of them gray and finally sets every entry False.
	''' </summary>
	Private Sub mnuHicbiri_Click(ByVal eventSender As System.Object, _
                                 ByVal eventArgs As System.EventArgs) _
                                 Handles mnuHicbiri.Click
		' These temporary True values drive visibility. Clearing first would hide every label.
		For x = 0 To 49
			' Every entry is made True first, so that after the banko step True marks exactly the
			' balls whose labels should be shown.
			BallSelect(x) = True
		Next x
		If Banko(0) > 0 Then
            For x = 1 To Banko(0)
                ' y is the banko number used as an index, so Banko entries have to be 0 to 49 here
                ' as well.
                y = Banko(x)
                BallSelect(y) = False
            Next x
        End If
		
		' Both branches paint gray and differ only in visibility. A banko label stays hidden, and
		' any other label is shown again, including one hidden by an earlier ShowBallSelection.
		If BallSelect(0) = False Then
			Label0.ForeColor = System.Drawing.Color.Gray
			Label0.Visible = False
		Else
			Label0.Visible = True
			Label0.ForeColor = System.Drawing.Color.Gray
		End If
		
		' The same pattern repeats for each label up to Label49. Only the visibility depends on
		' the temporary BallSelect value.
		If BallSelect(1) = False Then
			Label1.ForeColor = System.Drawing.Color.Gray
			Label1.Visible = False
		Else
			Label1.Visible = True
			Label1.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(2) = False Then
			Label2.ForeColor = System.Drawing.Color.Gray
			Label2.Visible = False
		Else
			Label2.Visible = True
			Label2.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(3) = False Then
			Label3.ForeColor = System.Drawing.Color.Gray
			Label3.Visible = False
		Else
			Label3.Visible = True
			Label3.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(4) = False Then
			Label4.ForeColor = System.Drawing.Color.Gray
			Label4.Visible = False
		Else
			Label4.Visible = True
			Label4.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(5) = False Then
			Label5.ForeColor = System.Drawing.Color.Gray
			Label5.Visible = False
		Else
			Label5.Visible = True
			Label5.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(6) = False Then
			Label6.ForeColor = System.Drawing.Color.Gray
			Label6.Visible = False
		Else
			Label6.Visible = True
			Label6.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(7) = False Then
			Label7.ForeColor = System.Drawing.Color.Gray
			Label7.Visible = False
		Else
			Label7.Visible = True
			Label7.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(8) = False Then
			Label8.ForeColor = System.Drawing.Color.Gray
			Label8.Visible = False
		Else
			Label8.Visible = True
			Label8.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(9) = False Then
			Label9.ForeColor = System.Drawing.Color.Gray
			Label9.Visible = False
		Else
			Label9.Visible = True
			Label9.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(10) = False Then
			Label10.ForeColor = System.Drawing.Color.Gray
			Label10.Visible = False
		Else
			Label10.Visible = True
			Label10.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(11) = False Then
			Label11.ForeColor = System.Drawing.Color.Gray
			Label11.Visible = False
		Else
			Label11.Visible = True
			Label11.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(12) = False Then
			Label12.ForeColor = System.Drawing.Color.Gray
			Label12.Visible = False
		Else
			Label12.Visible = True
			Label12.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(13) = False Then
			Label13.ForeColor = System.Drawing.Color.Gray
			Label13.Visible = False
		Else
			Label13.Visible = True
			Label13.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(14) = False Then
			Label14.ForeColor = System.Drawing.Color.Gray
			Label14.Visible = False
		Else
			Label14.Visible = True
			Label14.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(15) = False Then
			Label15.ForeColor = System.Drawing.Color.Gray
			Label15.Visible = False
		Else
			Label15.Visible = True
			Label15.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(16) = False Then
			Label16.ForeColor = System.Drawing.Color.Gray
			Label16.Visible = False
		Else
			Label16.Visible = True
			Label16.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(17) = False Then
			Label17.ForeColor = System.Drawing.Color.Gray
			Label17.Visible = False
		Else
			Label17.Visible = True
			Label17.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(18) = False Then
			Label18.ForeColor = System.Drawing.Color.Gray
			Label18.Visible = False
		Else
			Label18.Visible = True
			Label18.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(19) = False Then
			Label19.ForeColor = System.Drawing.Color.Gray
			Label19.Visible = False
		Else
			Label19.Visible = True
			Label19.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(20) = False Then
			Label20.ForeColor = System.Drawing.Color.Gray
			Label20.Visible = False
		Else
			Label20.Visible = True
			Label20.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(21) = False Then
			Label21.ForeColor = System.Drawing.Color.Gray
			Label21.Visible = False
		Else
			Label21.Visible = True
			Label21.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(22) = False Then
			Label22.ForeColor = System.Drawing.Color.Gray
			Label22.Visible = False
		Else
			Label22.Visible = True
			Label22.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(23) = False Then
			Label23.ForeColor = System.Drawing.Color.Gray
			Label23.Visible = False
		Else
			Label23.Visible = True
			Label23.ForeColor = System.Drawing.Color.Gray
		End If
		
		' As in mnuHepsi_Click, the labels are reached by name one at a time. ShowBallSelection's
		' gray pass reaches them through the Controls lookup instead.
		If BallSelect(24) = False Then
			Label24.ForeColor = System.Drawing.Color.Gray
			Label24.Visible = False
		Else
			Label24.Visible = True
			Label24.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(25) = False Then
			Label25.ForeColor = System.Drawing.Color.Gray
			Label25.Visible = False
		Else
			Label25.Visible = True
			Label25.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(26) = False Then
			Label26.ForeColor = System.Drawing.Color.Gray
			Label26.Visible = False
		Else
			Label26.Visible = True
			Label26.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(27) = False Then
			Label27.ForeColor = System.Drawing.Color.Gray
			Label27.Visible = False
		Else
			Label27.Visible = True
			Label27.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(28) = False Then
			Label28.ForeColor = System.Drawing.Color.Gray
			Label28.Visible = False
		Else
			Label28.Visible = True
			Label28.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(29) = False Then
			Label29.ForeColor = System.Drawing.Color.Gray
			Label29.Visible = False
		Else
			Label29.Visible = True
			Label29.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(30) = False Then
			Label30.ForeColor = System.Drawing.Color.Gray
			Label30.Visible = False
		Else
			Label30.Visible = True
			Label30.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(31) = False Then
			Label31.ForeColor = System.Drawing.Color.Gray
			Label31.Visible = False
		Else
			Label31.Visible = True
			Label31.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(32) = False Then
			Label32.ForeColor = System.Drawing.Color.Gray
			Label32.Visible = False
		Else
			Label32.Visible = True
			Label32.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(33) = False Then
			Label33.ForeColor = System.Drawing.Color.Gray
			Label33.Visible = False
		Else
			Label33.Visible = True
			Label33.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(34) = False Then
			Label34.ForeColor = System.Drawing.Color.Gray
			Label34.Visible = False
		Else
			Label34.Visible = True
			Label34.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(35) = False Then
			Label35.ForeColor = System.Drawing.Color.Gray
			Label35.Visible = False
		Else
			Label35.Visible = True
			Label35.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(36) = False Then
			Label36.ForeColor = System.Drawing.Color.Gray
			Label36.Visible = False
		Else
			Label36.Visible = True
			Label36.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(37) = False Then
			Label37.ForeColor = System.Drawing.Color.Gray
			Label37.Visible = False
		Else
			Label37.Visible = True
			Label37.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(38) = False Then
			Label38.ForeColor = System.Drawing.Color.Gray
			Label38.Visible = False
		Else
			Label38.Visible = True
			Label38.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(39) = False Then
			Label39.ForeColor = System.Drawing.Color.Gray
			Label39.Visible = False
		Else
			Label39.Visible = True
			Label39.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(40) = False Then
			Label40.ForeColor = System.Drawing.Color.Gray
			Label40.Visible = False
		Else
			Label40.Visible = True
			Label40.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(41) = False Then
			Label41.ForeColor = System.Drawing.Color.Gray
			Label41.Visible = False
		Else
			Label41.Visible = True
			Label41.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(42) = False Then
			Label42.ForeColor = System.Drawing.Color.Gray
			Label42.Visible = False
		Else
			Label42.Visible = True
			Label42.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(43) = False Then
			Label43.ForeColor = System.Drawing.Color.Gray
			Label43.Visible = False
		Else
			Label43.Visible = True
			Label43.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(44) = False Then
			Label44.ForeColor = System.Drawing.Color.Gray
			Label44.Visible = False
		Else
			Label44.Visible = True
			Label44.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(45) = False Then
			Label45.ForeColor = System.Drawing.Color.Gray
			Label45.Visible = False
		Else
			Label45.Visible = True
			Label45.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(46) = False Then
			Label46.ForeColor = System.Drawing.Color.Gray
			Label46.Visible = False
		Else
			Label46.Visible = True
			Label46.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(47) = False Then
			Label47.ForeColor = System.Drawing.Color.Gray
			Label47.Visible = False
		Else
			Label47.Visible = True
			Label47.ForeColor = System.Drawing.Color.Gray
		End If
		
		If BallSelect(48) = False Then
			Label48.ForeColor = System.Drawing.Color.Gray
			Label48.Visible = False
		Else
			Label48.Visible = True
			Label48.ForeColor = System.Drawing.Color.Gray
		End If
		
		' This is the last label of the pass. Until the loop below clears it, BallSelect still
		' holds the temporary visibility values, so a shown ball still reads as selected up to
		' this point.
		If BallSelect(49) = False Then
			Label49.ForeColor = System.Drawing.Color.Gray
			Label49.Visible = False
		Else
			Label49.Visible = True
			Label49.ForeColor = System.Drawing.Color.Gray
		End If
		
		' Only now does the selection become empty, matching the gray labels.
		For x = 0 To 49
			' Banko entries were already False and stay so. Every ball is now unselected, while
			' Bag keeps its previous content. Example: with no banko balls, an Apply right after
			' this fails the minimum and asks for 6 balls.
			BallSelect(x) = False
        Next x
    End Sub
	
	''' <summary>
	''' Same effect as the Close button and Escape: the form closes and Bag is left unchanged.
	''' </summary>
	Private Sub mnuClose_Click(ByVal eventSender As System.Object, _
                               ByVal eventArgs As System.EventArgs) _
                               Handles mnuClose.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Passes Command4 as the sender, so saving from the menu goes through the same prompt, minimum
	''' check and file layout as the button and F3.
	''' </summary>
	Private Sub mnuKayitla_Click(ByVal eventSender As System.Object, _
                                 ByVal eventArgs As System.EventArgs) _
                                 Handles mnuKayitla.Click
        Command4_Click(Command4, New System.EventArgs())
    End Sub
	
	''' <summary>
	''' Display only. The combination counts in the text are fixed strings and are not computed from
	''' the current bag or banko balls.
	''' </summary>
	Private Sub mnuNasil_Click(ByVal eventSender As System.Object, _
                               ByVal eventArgs As System.EventArgs) _
                               Handles mnuNasil.Click
        Beep()
		MsgBox("'BAG' is a symbolic/virtual bag/basket of the balls which have permission to be included by combinations..." & vbCr & vbCr & "All of random and formulated combinations can only contain banko balls plus other balls in the bag..." & vbCr & vbCr & "To reduce the number of possible combinations, you can eliminate (remove) some balls (numbers) in the bag, depending on the results or your own intuition..." & vbCr & vbCr & "When you put all of 6/49 balls into the bag, combination count becomes 13983816. Without any banko balls, if you put 36 balls in to the bag, combination count becomes 1947792..." & vbCr & vbCr & "If the all balls of the BONUS sextuplet will not be in your lotto bag, you will fail to get 6 (BONUS)..." & vbCr & vbCr & "If you think to use full range list of the 6/49 combinations or you want to use formulated combination list, you must use 'SKORLOTO 2005.NET Combinator' or other recent combinator version instead of -in addition to- this 'SKORLOTO 2005.NET Randomizer' program.", MsgBoxStyle.OkOnly, " SKORLOTO 2005.NET Randomizer [ What for & How to ]")
    End Sub
	
	''' <summary>
	''' Menu route to Apply, identical to the button and F1.
	''' </summary>
	Private Sub mnuApply_Click(ByVal eventSender As System.Object, _
                               ByVal eventArgs As System.EventArgs) _
                               Handles mnuApply.Click
        Command1_Click(Command1, New System.EventArgs())
    End Sub
	
	''' <summary>
	''' Menu route to Load, identical to the button and F2.
	''' </summary>
	Private Sub mnuYukle_Click(ByVal eventSender As System.Object, _
                               ByVal eventArgs As System.EventArgs) _
                               Handles mnuYukle.Click
        Command3_Click(Command3, New System.EventArgs())
    End Sub
	
	''' <summary>
	''' The first drawing of the balls happens here, so Bag and Banko have to hold valid counts and
	''' numbers in the range 0 to 49 before the form is opened.
	''' </summary>
	Private Sub frmBalls_Load(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles MyBase.Load
        ' Shows the bag and banko balls as they stand when the window opens. Label clicks change
        ' only BallSelect; Bag changes only through Apply, Save or Load.
        ShowBallSelection()
    End Sub
	
    ''' <summary>
    ''' Each label passes its own number. Hidden banko labels cannot be clicked, so banko balls are
    ''' never toggled here.
    ''' </summary>
    Private Sub Label0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label0.Click
        ' Index 0 can be toggled like any other ball and turns black, but Apply and Save count
        ' from 1, so it never enters the bag.
        Label0.ForeColor = FunctionBallClick(0)
    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Example: a click on a gray Label1 sets BallSelect(1) to True and turns the label black.
        ' A second click sets it back to False and gray.
        Label1.ForeColor = FunctionBallClick(1)
    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        Label2.ForeColor = FunctionBallClick(2)
    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        Label3.ForeColor = FunctionBallClick(3)
    End Sub

    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        Label4.ForeColor = FunctionBallClick(4)
    End Sub

    Private Sub Label5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.Click
        Label5.ForeColor = FunctionBallClick(5)
    End Sub

    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click
        Label6.ForeColor = FunctionBallClick(6)
    End Sub

    Private Sub Label7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.Click
        Label7.ForeColor = FunctionBallClick(7)
    End Sub

    Private Sub Label8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.Click
        Label8.ForeColor = FunctionBallClick(8)
    End Sub

    Private Sub Label9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.Click
        Label9.ForeColor = FunctionBallClick(9)
    End Sub

    Private Sub Label10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.Click
        Label10.ForeColor = FunctionBallClick(10)
    End Sub

    Private Sub Label11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.Click
        Label11.ForeColor = FunctionBallClick(11)
    End Sub

    Private Sub Label12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.Click
        Label12.ForeColor = FunctionBallClick(12)
    End Sub

    Private Sub Label13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.Click
        Label13.ForeColor = FunctionBallClick(13)
    End Sub

    Private Sub Label14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.Click
        Label14.ForeColor = FunctionBallClick(14)
    End Sub

    Private Sub Label15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.Click
        Label15.ForeColor = FunctionBallClick(15)
    End Sub

    Private Sub Label16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.Click
        Label16.ForeColor = FunctionBallClick(16)
    End Sub

    Private Sub Label17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.Click
        Label17.ForeColor = FunctionBallClick(17)
    End Sub

    Private Sub Label18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.Click
        Label18.ForeColor = FunctionBallClick(18)
    End Sub

    Private Sub Label19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.Click
        Label19.ForeColor = FunctionBallClick(19)
    End Sub

    Private Sub Label20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.Click
        Label20.ForeColor = FunctionBallClick(20)
    End Sub

    Private Sub Label21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.Click
        Label21.ForeColor = FunctionBallClick(21)
    End Sub

    Private Sub Label22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.Click
        Label22.ForeColor = FunctionBallClick(22)
    End Sub

    Private Sub Label23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label23.Click
        Label23.ForeColor = FunctionBallClick(23)
    End Sub

    Private Sub Label24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label24.Click
        Label24.ForeColor = FunctionBallClick(24)
    End Sub

    Private Sub Label25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.Click
        Label25.ForeColor = FunctionBallClick(25)
    End Sub

    Private Sub Label26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label26.Click
        Label26.ForeColor = FunctionBallClick(26)
    End Sub

    Private Sub Label27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label27.Click
        Label27.ForeColor = FunctionBallClick(27)
    End Sub

    Private Sub Label28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label28.Click
        Label28.ForeColor = FunctionBallClick(28)
    End Sub

    Private Sub Label29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label29.Click
        Label29.ForeColor = FunctionBallClick(29)
    End Sub

    Private Sub Label30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label30.Click
        Label30.ForeColor = FunctionBallClick(30)
    End Sub

    Private Sub Label31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label31.Click
        Label31.ForeColor = FunctionBallClick(31)
    End Sub

    Private Sub Label32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label32.Click
        Label32.ForeColor = FunctionBallClick(32)
    End Sub

    Private Sub Label33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label33.Click
        Label33.ForeColor = FunctionBallClick(33)
    End Sub

    Private Sub Label34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label34.Click
        Label34.ForeColor = FunctionBallClick(34)
    End Sub

    Private Sub Label35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label35.Click
        Label35.ForeColor = FunctionBallClick(35)
    End Sub

    Private Sub Label36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label36.Click
        Label36.ForeColor = FunctionBallClick(36)
    End Sub

    Private Sub Label37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label37.Click
        Label37.ForeColor = FunctionBallClick(37)
    End Sub

    Private Sub Label38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label38.Click
        Label38.ForeColor = FunctionBallClick(38)
    End Sub

    Private Sub Label39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label39.Click
        Label39.ForeColor = FunctionBallClick(39)
    End Sub

    Private Sub Label40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label40.Click
        Label40.ForeColor = FunctionBallClick(40)
    End Sub

    Private Sub Label41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label41.Click
        Label41.ForeColor = FunctionBallClick(41)
    End Sub

    Private Sub Label42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label42.Click
        Label42.ForeColor = FunctionBallClick(42)
    End Sub

    Private Sub Label43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label43.Click
        Label43.ForeColor = FunctionBallClick(43)
    End Sub

    Private Sub Label44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label44.Click
        Label44.ForeColor = FunctionBallClick(44)
    End Sub

    Private Sub Label45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label45.Click
        Label45.ForeColor = FunctionBallClick(45)
    End Sub

    Private Sub Label46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label46.Click
        Label46.ForeColor = FunctionBallClick(46)
    End Sub

    Private Sub Label47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label47.Click
        Label47.ForeColor = FunctionBallClick(47)
    End Sub

    Private Sub Label48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label48.Click
        Label48.ForeColor = FunctionBallClick(48)
    End Sub

    Private Sub Label49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label49.Click
        ' The label and the number passed have to match. A mismatch would toggle one ball in
        ' BallSelect while recoloring a different label, and the colors would no longer show what
        ' Apply reads.
        Label49.ForeColor = FunctionBallClick(49)
    End Sub

    ''' <summary>
    ''' Toggles one ball and returns the color for its new state: Black for selected, Gray for not.
    ''' Callers must assign the result, as the label color is the only display of the state.
    ''' </summary>
    Private Function FunctionBallClick(ByVal ball As Short) As System.Drawing.Color
        ' The state flips on each call, so two clicks restore both the original value and the
        ' original color.
        If BallSelect(ball) = True Then
            BallSelect(ball) = False
            ' Gray matches the color ShowBallSelection and mnuHicbiri_Click use for an unselected
            ' ball.
            Return System.Drawing.Color.Gray
        Else
            BallSelect(ball) = True
            ' Black matches the selected color used by ShowBallSelection and mnuHepsi_Click.
            Return System.Drawing.Color.Black
        End If
    End Function

    ''' <summary>
    ''' Rebuilds BallSelect from the current Bag and Banko and updates the labels. Visibility is
    ''' only switched off here; a label shown before the call stays shown.
    ''' </summary>
    Private Sub ShowBallSelection()
        ' Index 0 is set like the others. It never reaches the bag because Apply and Save count
        ' from 1.
        For x = 0 To 49
            ' This start state lets the banko pass and the bag pass below clear entries, so that
            ' after the inversion True means in the bag.
            BallSelect(x) = True
        Next x
        ' Banko(0) holds the count and Banko(1) onward the fixed numbers. Each must be 0 to 49, as
        ' it indexes BallSelect.
        If Banko(0) > 0 Then
            ' x runs from 1, and the limit Banko(0) is read once when the loop starts.
            For x = 1 To Banko(0)
                y = Banko(x)
                BallSelect(y) = False
            Next x
        End If

        ' Banko balls are hidden, so their labels cannot be clicked and toggled.
        If BallSelect(0) = False Then
            ' The hiding block runs before the bag pass, so at this moment False marks only banko
            ' balls. If it ran after the bag pass, the balls in the bag would be hidden too.
            Label0.Visible = False
        End If
        If BallSelect(1) = False Then
            Label1.Visible = False
        End If
        If BallSelect(2) = False Then
            Label2.Visible = False
        End If
        If BallSelect(3) = False Then
            Label3.Visible = False
        End If
        If BallSelect(4) = False Then
            Label4.Visible = False
        End If
        If BallSelect(5) = False Then
            Label5.Visible = False
        End If
        If BallSelect(6) = False Then
            Label6.Visible = False
        End If
        If BallSelect(7) = False Then
            Label7.Visible = False
        End If
        If BallSelect(8) = False Then
            Label8.Visible = False
        End If
        If BallSelect(9) = False Then
            Label9.Visible = False
        End If
        If BallSelect(10) = False Then
            Label10.Visible = False
        End If
        If BallSelect(11) = False Then
            Label11.Visible = False
        End If
        If BallSelect(12) = False Then
            Label12.Visible = False
        End If
        If BallSelect(13) = False Then
            Label13.Visible = False
        End If
        If BallSelect(14) = False Then
            Label14.Visible = False
        End If
        If BallSelect(15) = False Then
            Label15.Visible = False
        End If
        If BallSelect(16) = False Then
            Label16.Visible = False
        End If
        If BallSelect(17) = False Then
            Label17.Visible = False
        End If
        If BallSelect(18) = False Then
            Label18.Visible = False
        End If
        If BallSelect(19) = False Then
            Label19.Visible = False
        End If
        If BallSelect(20) = False Then
            Label20.Visible = False
        End If
        If BallSelect(21) = False Then
            Label21.Visible = False
        End If
        If BallSelect(22) = False Then
            Label22.Visible = False
        End If
        If BallSelect(23) = False Then
            Label23.Visible = False
        End If
        If BallSelect(24) = False Then
            Label24.Visible = False
        End If
        If BallSelect(25) = False Then
            Label25.Visible = False
        End If
        If BallSelect(26) = False Then
            Label26.Visible = False
        End If
        If BallSelect(27) = False Then
            Label27.Visible = False
        End If
        If BallSelect(28) = False Then
            Label28.Visible = False
        End If
        If BallSelect(29) = False Then
            Label29.Visible = False
        End If
        ' A label hidden here stays hidden after its ball leaves Banko, because these tests have
        ' no Else. Only mnuHepsi_Click and mnuHicbiri_Click show labels again.
        If BallSelect(30) = False Then
            Label30.Visible = False
        End If
        If BallSelect(31) = False Then
            Label31.Visible = False
        End If
        If BallSelect(32) = False Then
            Label32.Visible = False
        End If
        If BallSelect(33) = False Then
            Label33.Visible = False
        End If
        If BallSelect(34) = False Then
            Label34.Visible = False
        End If
        If BallSelect(35) = False Then
            Label35.Visible = False
        End If
        If BallSelect(36) = False Then
            Label36.Visible = False
        End If
        If BallSelect(37) = False Then
            Label37.Visible = False
        End If
        If BallSelect(38) = False Then
            Label38.Visible = False
        End If
        If BallSelect(39) = False Then
            Label39.Visible = False
        End If
        If BallSelect(40) = False Then
            Label40.Visible = False
        End If
        If BallSelect(41) = False Then
            Label41.Visible = False
        End If
        If BallSelect(42) = False Then
            Label42.Visible = False
        End If
        If BallSelect(43) = False Then
            Label43.Visible = False
        End If
        If BallSelect(44) = False Then
            Label44.Visible = False
        End If
        If BallSelect(45) = False Then
            Label45.Visible = False
        End If
        If BallSelect(46) = False Then
            Label46.Visible = False
        End If
        If BallSelect(47) = False Then
            Label47.Visible = False
        End If
        If BallSelect(48) = False Then
            Label48.Visible = False
        End If
        If BallSelect(49) = False Then
            Label49.Visible = False
        End If

        ' Bag(0) is the count. Bag(1) to Bag(Bag(0)) must hold ball numbers 0 to 49, as they index
        ' BallSelect.
        If Bag(0) > 0 Then
            For x = 1 To Bag(0)
                y = Bag(x)
                ' The True test makes repeats harmless. A ball listed twice in Bag is already
                ' False the second time, and a banko ball in Bag was already False and is set back
                ' to False after the inversion.
                If BallSelect(y) = True Then BallSelect(y) = False
            Next x
        End If

        ' After the clearing above, True marks a ball that is neither banko nor in the bag.
        ' Inverting makes True mean "in the bag". Example: Banko = {7} and Bag = {3, 12} leave 3
        ' and 12 True and all others False: banko entries come out True as well, so they are set
        ' back to False, and Apply and Save leave them out of the bag. With an empty bag, every
        ' shown ball ends False and gray.
        For x = 0 To 49
            ' Index 0 is inverted too. It ends True only if 0 is listed in Bag and is not banko,
            ' and Load stores only 1 to 49.
            BallSelect(x) = Not (BallSelect(x))
        Next
        For x = 1 To Banko(0)
            ' Banko(x) is used directly as an index. When Banko(0) is 0 the loop does not run,
            ' because its upper bound is below 1.
            BallSelect(Banko(x)) = False
        Next x
        ' Every label turns gray first, so only the balls in the bag end black.
        For x = 0 To 49
            ' Controls looks up each label by its Name among the form's own controls, so each ball
            ' label has to be named Label plus its number and sit directly on the form.
            Controls("Label" & x).ForeColor = System.Drawing.Color.Gray
        Next x
        ' Only True entries are recolored, since the gray pass above already covers the rest.
        ' Example: a bag of 3 and 12 with no banko balls leaves Label3 and Label12 black and the
        ' others gray.
        If BallSelect(0) = True Then Label0.ForeColor = System.Drawing.Color.Black
        If BallSelect(1) = True Then Label1.ForeColor = System.Drawing.Color.Black
        If BallSelect(2) = True Then Label2.ForeColor = System.Drawing.Color.Black
        If BallSelect(3) = True Then Label3.ForeColor = System.Drawing.Color.Black
        If BallSelect(4) = True Then Label4.ForeColor = System.Drawing.Color.Black
        If BallSelect(5) = True Then Label5.ForeColor = System.Drawing.Color.Black
        If BallSelect(6) = True Then Label6.ForeColor = System.Drawing.Color.Black
        If BallSelect(7) = True Then Label7.ForeColor = System.Drawing.Color.Black
        If BallSelect(8) = True Then Label8.ForeColor = System.Drawing.Color.Black
        If BallSelect(9) = True Then Label9.ForeColor = System.Drawing.Color.Black
        If BallSelect(10) = True Then Label10.ForeColor = System.Drawing.Color.Black
        If BallSelect(11) = True Then Label11.ForeColor = System.Drawing.Color.Black
        If BallSelect(12) = True Then Label12.ForeColor = System.Drawing.Color.Black
        If BallSelect(13) = True Then Label13.ForeColor = System.Drawing.Color.Black
        If BallSelect(14) = True Then Label14.ForeColor = System.Drawing.Color.Black
        If BallSelect(15) = True Then Label15.ForeColor = System.Drawing.Color.Black
        If BallSelect(16) = True Then Label16.ForeColor = System.Drawing.Color.Black
        If BallSelect(17) = True Then Label17.ForeColor = System.Drawing.Color.Black
        If BallSelect(18) = True Then Label18.ForeColor = System.Drawing.Color.Black
        If BallSelect(19) = True Then Label19.ForeColor = System.Drawing.Color.Black
        If BallSelect(20) = True Then Label20.ForeColor = System.Drawing.Color.Black
        If BallSelect(21) = True Then Label21.ForeColor = System.Drawing.Color.Black
        If BallSelect(22) = True Then Label22.ForeColor = System.Drawing.Color.Black
        If BallSelect(23) = True Then Label23.ForeColor = System.Drawing.Color.Black
        If BallSelect(24) = True Then Label24.ForeColor = System.Drawing.Color.Black
        If BallSelect(25) = True Then Label25.ForeColor = System.Drawing.Color.Black
        If BallSelect(26) = True Then Label26.ForeColor = System.Drawing.Color.Black
        If BallSelect(27) = True Then Label27.ForeColor = System.Drawing.Color.Black
        If BallSelect(28) = True Then Label28.ForeColor = System.Drawing.Color.Black
        If BallSelect(29) = True Then Label29.ForeColor = System.Drawing.Color.Black
        If BallSelect(30) = True Then Label30.ForeColor = System.Drawing.Color.Black
        If BallSelect(31) = True Then Label31.ForeColor = System.Drawing.Color.Black
        If BallSelect(32) = True Then Label32.ForeColor = System.Drawing.Color.Black
        If BallSelect(33) = True Then Label33.ForeColor = System.Drawing.Color.Black
        If BallSelect(34) = True Then Label34.ForeColor = System.Drawing.Color.Black
        If BallSelect(35) = True Then Label35.ForeColor = System.Drawing.Color.Black
        If BallSelect(36) = True Then Label36.ForeColor = System.Drawing.Color.Black
        If BallSelect(37) = True Then Label37.ForeColor = System.Drawing.Color.Black
        If BallSelect(38) = True Then Label38.ForeColor = System.Drawing.Color.Black
        If BallSelect(39) = True Then Label39.ForeColor = System.Drawing.Color.Black
        If BallSelect(40) = True Then Label40.ForeColor = System.Drawing.Color.Black
        If BallSelect(41) = True Then Label41.ForeColor = System.Drawing.Color.Black
        If BallSelect(42) = True Then Label42.ForeColor = System.Drawing.Color.Black
        If BallSelect(43) = True Then Label43.ForeColor = System.Drawing.Color.Black
        If BallSelect(44) = True Then Label44.ForeColor = System.Drawing.Color.Black
        If BallSelect(45) = True Then Label45.ForeColor = System.Drawing.Color.Black
        If BallSelect(46) = True Then Label46.ForeColor = System.Drawing.Color.Black
        If BallSelect(47) = True Then Label47.ForeColor = System.Drawing.Color.Black
        If BallSelect(48) = True Then Label48.ForeColor = System.Drawing.Color.Black
        ' Label49 ends the pass. The colors now match BallSelect, which Apply and Save read when
        ' the next Bag is built.
        If BallSelect(49) = True Then Label49.ForeColor = System.Drawing.Color.Black
    End Sub
End Class
