''' <summary>
''' Adds no members of its own to the inherited Form.
''' </summary>
Public Class FormPvOpen
    Inherits System.Windows.Forms.Form
End Class
