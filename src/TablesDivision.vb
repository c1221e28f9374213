''' <summary>
''' A form that owner-draws its tab headers and, while drawing each one, recolors text in the rich
''' text boxes on that tab's page. Each header caption is drawn black, six pixels in from the left
''' and vertically centered. Then, in every RichTextBox on that page, the first ':' and first '='
''' are turned black. Short space-separated tokens have their leading characters turned red or
''' green. On load the form moves to the bottom-left corner of the primary screen's working area.
''' </summary>
Public Class TablesDivision
    Dim ctlTab As TabControl
    Private Sub TabControl1_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        ctlTab = CType(sender, TabControl)
        Dim g As Graphics = e.Graphics
        Dim s As String = ctlTab.TabPages(e.Index).Text
        Dim textSize As SizeF = g.MeasureString(s, ctlTab.Font)

        Dim txtx, txty As Integer

        txtx = e.Bounds.Left + 6
        ' Centers the text vertically: with a bounds top of 0, a height of 20 and a text height of
        ' 14, txty becomes 3.
        txty = e.Bounds.Top + (e.Bounds.Height - textSize.Height) / 2

        g.DrawString(s, ctlTab.Font, Brushes.Black, txtx, txty)

        Dim factBox As RichTextBox

        For Each c As Control In ctlTab.TabPages(e.Index).Controls

            If TypeOf c Is RichTextBox Then
                factBox = CType(c, RichTextBox)

                Dim indexp, i, cp As Integer
                Dim space As Char = Chr(32)

                ' Find returns -1 when the character is absent, so only its first occurrence is
                ' recolored.
                indexp = factBox.Find(":", RichTextBoxFinds.None)
                If indexp >= 0 Then
                    factBox.Select(indexp, 1)
                    factBox.SelectionColor = Color.Black
                End If

                indexp = factBox.Find("=", RichTextBoxFinds.None)
                If indexp >= 0 Then
                    factBox.Select(indexp, 1)
                    factBox.SelectionColor = Color.Black
                End If
                Dim texte As String() = factBox.Text.Split(space)
                ' cp advances by token length plus one separator, so offsets line up only while
                ' every other token is one character long.
                cp = 0
                For i = 0 To UBound(texte)
                    ' For "ab cde": 'a' at 0 turns red and cp becomes 3; then 'c' at 3 turns green
                    ' and 'd' at 4 turns red.
                    If Len(texte(i)) = 2 Then
                        factBox.Select(cp, 1)
                        factBox.SelectionColor = Color.Red
                        cp = cp + 3
                    ElseIf Len(texte(i)) = 3 Then
                        factBox.Select(cp, 1)
                        factBox.SelectionColor = Color.Green
                        factBox.Select(cp + 1, 1)
                        factBox.SelectionColor = Color.Red
                        cp = cp + 4
                    Else
                        cp = cp + 2
                    End If
                Next
            End If

        Next
    End Sub


    Private Sub TablesDivision_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The working area excludes the taskbar, so the form's bottom edge sits at the top of the
        ' taskbar.
        Dim workingAreaBottom As Integer = Screen.PrimaryScreen.WorkingArea.Bottom
        Me.Left = 2
        Me.Top = workingAreaBottom - Me.Height
    End Sub


End Class
