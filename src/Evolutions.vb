Public Class Evolutions

    Protected rightMost As Integer = 0
    Protected bottomMost As Integer = 0

    Sub refreshForm()
        Dim tFont As New Font("Tahoma", 8)
        ' Resetting lets the form shrink for a shorter chain.
        rightMost = 0
        bottomMost = 0
        ' Disposing a control removes it and frees its window, which Controls.Clear would leave
        ' behind. This also removes the designer's lblT, which lbl2 replaces.
        Do While Controls.Count > 0
            Controls(0).Dispose()
        Loop
        Me.Text = SearchTrans.pkmnName & "'s evolution path(s)"
        Dim lbl2 As New Label
        Controls.Add(lbl2)
        lbl2.Font = tFont
        lbl2.Text = "Evolution path(s): Click on picture to jump to evolution."
        lbl2.AutoSize = True
        lbl2.Left = 0
        lbl2.Top = 0
        lbl2.Show()
        ' An empty column 11 means the creature has no evolutions.
        If LiteDex.pokemon(LiteDex.cmbPkmnList.SelectedIndex, 11) <> "" Then 'If pokemon has evolutions
            evolution()
        Else
            Dim lblNoEvo As New Label
            Controls.Add(lblNoEvo)
            lblNoEvo.Font = tFont
            lblNoEvo.Text = "This Pokemon does not evolve."
            lblNoEvo.AutoSize = True
            lblNoEvo.Left = 10
            lblNoEvo.Top = 30
            lblNoEvo.Show()
            Me.Width = lblNoEvo.Right + 20
            Me.Height = lblNoEvo.Bottom + 60
        End If
        ' The first picture sits at the top-left and may cover this label.
        lbl2.BringToFront()
    End Sub

    Private Sub evolution()
        Dim pkmnMain As String 'Stores primary pokemon
        Dim threadSplit As String = ""
        Dim correctThread As String()
        Dim mThread As Integer = 0
        Dim fThread As Integer = 0
        pkmnMain = LiteDex.pokemon(LiteDex.cmbPkmnList.SelectedIndex, 11)
        ' Paths are separated by "/" and each becomes one column. Within a path, ";" separates
        ' branches stacked down that column. Each entry is "condition:number", so an entry without
        ' ":" fails at index 1.
        Dim eThread() As String = Split(pkmnMain, "/")
        For Each pkmnThread As String In eThread
            If pkmnThread.Contains(";") Then 'If a pokemon has more than one split(female, etc.)
                For Each threadSplit In Split(pkmnThread, ";")
                    correctThread = Split(threadSplit, ":")
                    createDisplay(correctThread(1), correctThread(0), mThread, fThread)
                    fThread = fThread + 1
                Next
            Else 'If a pokemon path contains no splits
                correctThread = Split(pkmnThread, ":")
                createDisplay(correctThread(1), correctThread(0), mThread, fThread)
            End If
            mThread = mThread + 1
            fThread = 0
        Next
        Me.Width = rightMost
        Me.Height = bottomMost
    End Sub

    Private Sub createDisplay(ByVal pkmnNum As String, ByVal pkmnEvo As String, ByVal mThread As Integer, ByVal fThread As Integer)
        Dim tFont As New Font("Tahoma", 8)
        Dim lblEvo As Label
        Dim lblName As Label
        Dim pEvo As New PictureBox
        Controls.Add(pEvo)
        pEvo.Left = 182 * mThread
        pEvo.Top = 10 + 100 * fThread
        pEvo.Width = 80
        pEvo.Height = 80
        pEvo.SizeMode = PictureBoxSizeMode.AutoSize
        pEvo.Show()
        pEvo.ImageLocation = "images/" & pkmnNum & ".png"
        pEvo.BringToFront()
        AddHandler pEvo.Click, AddressOf clickEvo

        lblEvo = New Label
        Controls.Add(lblEvo)
        If IsNumeric(pkmnEvo) Then
            lblEvo.Text = "Level " & pkmnEvo & " --->" 'If a pokemon evolves from leveling up
        Else
            lblEvo.Text = pkmnEvo & "--->" 'If pokemon evolves from happiness and trade
        End If
        If lblEvo.Text.Length > 18 Then
            Dim tempEvo As String = lblEvo.Text
            Dim tempEvoR As String = ""
            Dim tempSpace As Integer
            ' Breaks the text at the first space past a third of what remains. For example, "Trade
            ' holding item--->" has 22 characters, so the search starts at 7 and becomes "Trade
            ' holding" then "item--->". Text with no space left stays on one line.
            Do Until tempEvo.Length <= 17 OrElse Not tempEvo.Contains(" ")
                Dim tempStart As Integer = CInt(tempEvo.Length / 3)
                tempSpace = tempEvo.IndexOf(" ", tempStart)
                Do While tempSpace = -1
                    tempStart = CInt(tempStart / 3)
                    tempSpace = tempEvo.IndexOf(" ", tempStart)
                Loop
                tempEvoR = tempEvoR & Trim(tempEvo.Substring(0, tempSpace)) & vbCrLf
                tempEvo = Trim(tempEvo.Substring(tempSpace, tempEvo.Length - tempSpace))
            Loop
            lblEvo.Text = tempEvoR & tempEvo
        End If
        lblEvo.AutoSize = True
        lblEvo.Left = -85 + 180 * mThread
        lblEvo.Top = 45 + 100 * fThread
        lblEvo.Font = tFont
        lblEvo.BringToFront()
        lblEvo.Show()

        lblName = New Label
        Controls.Add(lblName)
        ' The number string is converted implicitly, and row number minus one holds that creature.
        ' Column 1 holds the name.
        lblName.Text = LiteDex.pokemon(pkmnNum - 1, 1)
        lblName.BackColor = Color.Transparent
        lblName.AutoSize = True
        lblName.TextAlign = ContentAlignment.TopCenter
        lblName.Font = tFont
        lblName.Left = 20 + 180 * mThread 'Center name below picture
        lblName.Top = 95 + 100 * fThread
        lblName.Show()

        ' These track the furthest picture or name plus a margin, and evolution() sizes the form
        ' from them.
        If pEvo.Right > rightMost - 30 Then 'Control positioning
            rightMost = pEvo.Right + 30
        End If
        If lblName.Right > rightMost - 30 Then
            rightMost = lblName.Right + 30
        End If
        If lblName.Bottom > bottomMost - 40 Then
            bottomMost = lblName.Bottom + 40
        End If
    End Sub

    Public Sub clickEvo(ByVal sender As Object, ByVal e As EventArgs)
        'User can click on pokemon and go to the page.
        RaiseEvent clickEvolution(sender, e)
    End Sub

    ''' <summary>
    ''' The form handles its own event, and the sender is always a picture made in createDisplay.
    ''' </summary>
    Private Sub clickPic(ByVal sender As Object, ByVal e As EventArgs) Handles Me.clickEvolution
        Dim tPic As PictureBox = TryCast(sender, PictureBox)
        ' "images/" is seven characters, so this reads up to three digits of the creature number.
        ' For shorter numbers Val stops at the dot, so "25.png" gives 25. The list index is that
        ' number minus one.
        LiteDex.cmbPkmnList.SelectedIndex = Val(tPic.ImageLocation.Substring(7, 3)) - 1
        LiteDex.Focus()
        LiteDex.cmbPkmnList.Focus()
    End Sub
    Public Event clickEvolution(ByVal sender As Object, ByVal e As EventArgs)

End Class
