''' <summary>
''' An empty form that adds nothing to the base Windows Forms form.
''' </summary>
Public Class openscreen
    Inherits System.Windows.Forms.Form
End Class
