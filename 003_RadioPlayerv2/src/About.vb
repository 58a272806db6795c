''' <summary>
''' The About window that the Settings popout opens modally. OK closes it through its DialogResult.
''' </summary>
Public Class About

End Class
