''' <summary>
''' Pairs a response code enum with its description and action advice. Code1 exposes the code as its
''' enum name, and setting Code1 parses the text back into the enum through the
''' PaySysResponseCodeHelper instance.
''' </summary>
Public Class PaySysResponseCode
	Implements IX990ResponseCodeInfo
	Public Property code As PaySysResponseCodeEnum

	Public Property Code1 As String
		Get
			Return code.ToString()
		End Get
		Set(value As String)
			code = PaySysResponseCodeHelper.GetInstance.ParseStringIntoEnum(value)
		End Set
	End Property

	Public Property Description As String Implements IX990ResponseCodeInfo.Description
	Public Property ActionAdvise As String Implements IX990ResponseCodeInfo.ActionAdvise
	Public Sub New(code As PaySysResponseCodeEnum, desc As String, actionAdvise As String)
		Me.code = code
		_Description = desc
		_ActionAdvise = actionAdvise
	End Sub
End Class
