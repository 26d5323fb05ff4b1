''' <summary>
''' Has no code here; the tests read its txtScript box.
''' </summary>
Public Class frmDisplayPreview

End Class
