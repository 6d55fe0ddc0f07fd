' Sets the button's native style so that Windows versions with major number above 5 draw it as a
' command link.
Imports System.Windows.Forms

Class CommandLink : Inherits Button
#Region " Metodos de la Clase "
	Protected Overrides ReadOnly Property CreateParams As CreateParams
		Get
			Dim cp As CreateParams = MyBase.CreateParams
			Me.FlatStyle = FlatStyle.System
			If System.Environment.OSVersion.Version.Major > 5 Then
				'Add BS_COMMANDLINK style
				cp.Style = cp.Style Or &HE
			End If
			Return cp
		End Get
	End Property

#End Region
End Class
