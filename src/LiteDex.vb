' Loads a pipe-delimited data file into a shared string table when the form opens, and fills the
' picker with one "number - name" entry per line read. Picking an entry copies that row's columns
' into the labels and image, reads a per-entry attack file into the list, and passes the name and
' number to SearchTrans before refreshing Evolutions. Column 0 of each row is the number that
' builds the image and attack file names.
Imports Microsoft.VisualBasic.FileIO

Public Class LiteDex

    ''' <summary>
    ''' VB array bounds are inclusive, so the table holds 500 rows of 12 fields, and data.dat must
    ''' fit within that.
    ''' </summary>
    Public pokemon(499, 11) As String
#Region "Loading the pokemon database file"
    Private Sub frmLiteDex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim currentField As String, values As String(), y As Integer, x As Integer
        ' The file name is relative, so it resolves against the working directory.
        Using reader As New TextFieldParser("data.dat")
            reader.TextFieldType = FieldType.Delimited
            reader.SetDelimiters("|")
            While Not reader.EndOfData
                Try
                    values = reader.ReadFields()
                    For Each currentField In values
                        pokemon(y, x) = currentField
                        x += 1
                    Next
                Catch ex As MalformedLineException
                    ' A malformed line leaves its row empty, but y still advances below, keeping
                    ' later rows aligned with their file lines.
                    MsgBox("Line " & ex.LineNumber & " is not valid and will be skipped.")
                End Try
                y += 1
                x = 0
            End While
        End Using
#End Region

        ' One row is added for each line read, skipped ones too, so the picker index always equals
        ' the row index the other handlers use, and the empty rows past the file are not listed.
        For i = 0 To y - 1
            cmbPkmnList.Items.Add(pokemon(i, 0) & " - " & pokemon(i, 1))
        Next
    End Sub

    Private Sub cmbPkmnList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPkmnList.SelectedIndexChanged
        Dim arrSortWeakness() As String, strElement As String
        Dim count As Integer = 0, count2 As Integer = 0, twoX() As String = New String(10) {}, oneX() As String = New String(10) {}

        ' Column 10 is split on "/"; an empty field yields one empty element, which is skipped.
        arrSortWeakness = Split(pokemon(cmbPkmnList.SelectedIndex, 10), "/")

        For Each strElement In arrSortWeakness
            If strElement = "" Then
                Continue For
            ElseIf strElement.Substring(strElement.Length - 1) = ")" Then
                twoX.SetValue(strElement, count)
                arrSortWeakness.SetValue("", count)
                count += 1
            Else
                oneX.SetValue(strElement, count2)
                count2 += 1
            End If
        Next

        For Each strElement In oneX
            If strElement = "" Then
                Continue For
            Else
                twoX.SetValue(strElement, count)
                count += 1
            End If
        Next

        lblWeakness.Text = ""
        For Each strElement In twoX
            If strElement = "" Then
                Continue For
            Else
                lblWeakness.Text += strElement & vbCrLf
            End If
        Next

        ' Shows "None" when no non-empty entries were found.
        If lblWeakness.Text = "" Then
            lblWeakness.Text = "None"
        End If

        lblHP.Text = pokemon(cmbPkmnList.SelectedIndex, 3)
        lblAttack.Text = pokemon(cmbPkmnList.SelectedIndex, 4)
        lblDefense.Text = pokemon(cmbPkmnList.SelectedIndex, 5)
        lblSpAttack.Text = pokemon(cmbPkmnList.SelectedIndex, 6)
        lblSpDefense.Text = pokemon(cmbPkmnList.SelectedIndex, 7)
        lblSpeed.Text = pokemon(cmbPkmnList.SelectedIndex, 8)
        lblTotal.Text = pokemon(cmbPkmnList.SelectedIndex, 9)

        imgPkmn.ImageLocation = "images/" & pokemon(cmbPkmnList.SelectedIndex, 0) & ".png"
        lblType.Text = pokemon(cmbPkmnList.SelectedIndex, 2)

        ' Attacks and SearchTrans are updated before Evolutions.refreshForm runs, so the refresh
        ' sees the current selection.
        processAttacks(pokemon(cmbPkmnList.SelectedIndex, 0))
        processEvolutionPaths(pokemon(cmbPkmnList.SelectedIndex, 0))
        Evolutions.refreshForm()
    End Sub

    Private Sub processAttacks(ByVal pkmnNum As String)
        ' 31 attack lines of 4 fields fit; only the first three fields are shown.
        Dim attacks(30, 3) As String, x As Integer, y As Integer
        Dim currentField As String, values As String(), z As Integer, printStr As String

        lstAttacks.Items.Clear()

        ' Each entry has its own file, named by its number plus "atk.dat", in the data folder.
        Using reader As New TextFieldParser("data\" & pkmnNum & "atk.dat")
            reader.TextFieldType = FieldType.Delimited
            reader.SetDelimiters("|")

            While Not reader.EndOfData
                Try
                    values = reader.ReadFields()
                    For Each currentField In values
                        attacks(x, y) = currentField
                        y += 1
                    Next
                Catch ex As MalformedLineException
                    MsgBox("Line " & ex.LineNumber & " is not valid and will be skipped.")
                End Try
                x += 1
                y = 0
            End While
        End Using

        ' All 31 rows are scanned, and rows with an empty first field, whether unread or from
        ' malformed lines, are left out.
        For z = 0 To attacks.GetLength(0) - 1
            If attacks(z, 0) <> "" Then
                printStr = attacks(z, 0) & " - " & attacks(z, 1) & " (" & attacks(z, 2) & ")"
                lstAttacks.Items.Add(printStr)
            End If
        Next
    End Sub

    Private Sub processEvolutionPaths(ByVal pkmnNum As String)
        ' pkmnNum is a string that VB converts to a number for the subtraction, so entry n must be
        ' on row n-1. For example, "25" reads row 24.
        SearchTrans.pkmnName = pokemon(pkmnNum - 1, 1)
        SearchTrans.pkmnIndex = pokemon(pkmnNum - 1, 0)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, closing every form.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Search.Show()
    End Sub

    Private Sub btnEvo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvo.Click
        ' With nothing selected there is no evolution data to show.
        If cmbPkmnList.SelectedIndex = -1 Then Exit Sub

        If Evolutions.Visible = False Then
            Evolutions.Show()
            ' Places the Evolutions form against this form's right edge, at the same top.
            Evolutions.Left = Right
            Evolutions.Top = Top
            btnEvo.Text = "Hide &evolution path(s)"
        Else
            Evolutions.Hide()
            btnEvo.Text = "Show &evolution path(s)"
        End If

        ' Focus returns to the picker so the keyboard keeps working there after the button press.
        Focus()
        cmbPkmnList.Focus()
    End Sub

    ''' <summary>
    ''' Mirrors minimizing and restoring onto a visible Evolutions form; maximizing is not passed
    ''' on.
    ''' </summary>
    Private Sub LiteDex_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If (Me.WindowState = FormWindowState.Minimized) Then
            If Evolutions.Visible = True Then
                Evolutions.WindowState = FormWindowState.Minimized
            End If
        End If
        If (Me.WindowState = FormWindowState.Normal) Then
            If Evolutions.Visible = True Then
                Evolutions.WindowState = FormWindowState.Normal
            End If
        End If
    End Sub

End Class
