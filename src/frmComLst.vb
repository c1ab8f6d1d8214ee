''' <summary>
''' Lists every record of SKORLOTO.LST, one line a record, and opens frmCLPrint to print the list
''' or write it into SKORLOTO.TXT. frmRndLst does the same for SKORLOTO.RND.
''' </summary>
Friend Class frmComLst
	Inherits System.Windows.Forms.Form

	Protected Overridable ReadOnly Property ListFile() As String
		Get
			Return "SKORLOTO.LST"
		End Get
	End Property

	Protected Overridable Function NewPrintDialog() As Form
		Return New frmCLPrint
	End Function

	''' <summary>
	''' Each line is laid out as the print dialogs lay out a printed line, e.g. "Draw 07  -  03   11
	''' 19   24   38   45   [ 140 ]": the record number padded to the width of the last one.
	''' </summary>
	Private Sub frmComLst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim Dosya, KayitNo, SonKayit As Integer
		Dim tmpKolon As LotoKolonu
		SonKayit = Int(FileLen(ListFile) / Len(tmpKolon))
		Dosya = FreeFile()
		FileOpen(Dosya, ListFile, OpenMode.Random, , , Len(tmpKolon))
		For KayitNo = 1 To SonKayit
			FileGet(Dosya, tmpKolon, KayitNo)
			With tmpKolon
				List1.Items.Add("Draw " & Format(KayitNo, New String("0"c, Len(CStr(SonKayit)))) & "  -  " & Format(.Sayi1, "00") & "   " & Format(.Sayi2, "00") & "   " & Format(.Sayi3, "00") & "   " & Format(.Sayi4, "00") & "   " & Format(.Sayi5, "00") & "   " & Format(.Sayi6, "00") & "   [ " & Format(.Sayi1 + .Sayi2 + .Sayi3 + .Sayi4 + .Sayi5 + .Sayi6, "000") & " ]")
			End With
		Next KayitNo
		FileClose(Dosya)
	End Sub

	''' <summary>
	''' Print sets KLTDY = False and Write sets KLTDY = True; either opens the list's dialog.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click, Command2.Click 'Print, Write
		KLTDY = eventSender Is Command2
		Using Dialog As Form = NewPrintDialog()
			Dialog.ShowDialog(Me)
		End Using
	End Sub

	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click 'Close
		Me.Close()
	End Sub

	Private Sub frmComLst_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		If eventArgs.KeyCode = System.Windows.Forms.Keys.Escape Then Me.Close()
	End Sub
End Class
