' Stand-in for the host plug-in library's FormEx, the base of every plug-in form.
Imports System.Windows.Forms

''' <summary>With KeyPreview on, MoveFocusNextKey and MoveFocusPrevKey move the focus to the next and previous control.</summary>
Public Class FormEx
    Inherits Form

    Public Property MoveFocusNextKey As Keys
    Public Property MoveFocusPrevKey As Keys

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If KeyPreview AndAlso (keyData = MoveFocusNextKey OrElse keyData = MoveFocusPrevKey) Then
            Return SelectNextControl(ActiveControl, keyData = MoveFocusNextKey, True, True, True)
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
