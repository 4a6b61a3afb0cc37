Option Explicit On

Public Class Mainmenu
    Inherits System.Windows.Forms.Form

    Private Sub Mainmenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        worksheetdisplay.SetReceive(New ArrayList(My.Application.CommandLineArgs))
        worksheetdisplay.ShowDialog()
    End Sub

    ''' <summary>
    ''' Takes the raw name of the worksheet chosen in worksheetdisplay and shows it.
    ''' </summary>
    Public WriteOnly Property SetReceiveExcelsheet() As String
        Set(ByVal Value As String)
            Label1.Text = Value
        End Set
    End Property

End Class
