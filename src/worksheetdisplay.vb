' Lets the user pick one worksheet from a list handed in through SetReceive, which must be called
' before the form loads. Loading sizes the form to the list and adds one radio button per sheet,
' with the first one checked. Clicking the button passes the original, unstripped name of the
' checked sheet to Mainmenu and closes the form.
Option Explicit On

Imports System.Text

Public Class worksheetdisplay
    Inherits System.Windows.Forms.Form
    Dim allExcelsheets As ArrayList

    Private Sub worksheetdisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim WinFormStrings As New System.Resources.ResourceManager("ExcelToCSVConverter.WinFormStrings", GetType(openscreen).Assembly)

        Me.Text = WinFormStrings.GetString("worksheetdisplay_header")
        Button1.Text = WinFormStrings.GetString("worksheetdisplay_button1")
        Label1.Text = WinFormStrings.GetString("worksheetdisplay_label1")
        ' The base sizes are reset here so that setFormSize always grows the form from the same
        ' starting point.
        Me.Height = 165
        Panel1.Height = 35

        For Each c As Control In Panel1.Controls
            If TypeName(c) = "Button" Then
                Panel1.Controls.Clear()
                Panel1.Controls.Remove(c)
            End If
        Next

        ' With three sheets, the form ends at 165 + 3×20 = 225 and the panel at 35 + 3×25 = 110.
        setFormSize(allExcelsheets.Count)

        For i As Integer = 0 To allExcelsheets.Count - 1
            Dim rb As New RadioButton

            Panel1.Controls.Add(rb)
            With rb
                .Name = allExcelsheets(i)
                ' Each button sits 25 pixels below the one before it, matching the panel's growth
                ' per sheet; the third button lands at y = 70.
                .Location = New Point(40, 20 + 25 * i)
                .TabStop = False
                'Die Dollar-Zeichen in den Vorschlaegen der Worksheets loeschen
                .Text = removeSymbolsAndPunctuation(allExcelsheets(i).ToString).TrimEnd("$")
                .Width = 150
                If i = 0 Then
                    .Checked = True
                End If
            End With
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer = 0
        Dim listOfAllRadioButtons = From button In Panel1.Controls.OfType(Of RadioButton)()
        ' The counter i assumes that the radio buttons come out in the same order as the sheet
        ' list, since they were added in that order on load.
        For Each rb As RadioButton In listOfAllRadioButtons
            If rb.Checked Then
                Mainmenu.SetReceiveExcelsheet = allExcelsheets(i)
            End If
            i += 1
        Next
        Panel1.Controls.Clear()
        Me.Close()
    End Sub
    Public Sub SetReceive(ByVal Value As ArrayList)
        allExcelsheets = Value
    End Sub

    Private Sub setFormSize(ByVal numberofworksheets)
        For i As Integer = 1 To numberofworksheets
            Me.Height = Me.Height + 20
            Panel1.Height = Panel1.Height + 25
        Next
    End Sub
    Private Function removeSymbolsAndPunctuation(ByVal origstring As String)
        Dim sb As New StringBuilder
        Dim Zeichen As Char
        For Each Zeichen In origstring
            If Not Char.IsSymbol(Zeichen) Then
                If Not Char.IsPunctuation(Zeichen) Then
                    sb.Append(Zeichen)
                End If
            End If
        Next
        Return sb.ToString()
    End Function

End Class
