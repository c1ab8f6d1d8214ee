''' <summary>
''' frmComLst for SKORLOTO.RND: lists the random combinations and opens frmRLPrint.
''' </summary>
Friend Class frmRndLst
	Inherits frmComLst

	Protected Overrides ReadOnly Property ListFile() As String
		Get
			Return "SKORLOTO.RND"
		End Get
	End Property

	Protected Overrides Function NewPrintDialog() As Form
		Return New frmRLPrint
	End Function
End Class
