''' <summary>
''' Declares a class visible only inside its assembly; this declaration adds no members.
''' </summary>
Friend Class frmSettings

End Class
