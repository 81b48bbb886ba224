''' <summary>
''' Adds no members to the Form it inherits from.
''' </summary>
Public Class FormPvClose
    Inherits System.Windows.Forms.Form
End Class
