<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own default form instances on the small data set in TestData. Each test
''' starts from a new main window, whose first Show loads data.dat again.
''' </summary>
Public Class MainWindowTests

    Private main As LiteDex

    Shared Sub New()
        ' A form would otherwise install its own synchronisation context on xunit's thread, whose
        ' posts wait for a message loop that a test does not run.
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

    Public Sub New()
        Environment.CurrentDirectory = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TestData")
        MyProject.Forms.Evolutions = Nothing
        MyProject.Forms.LiteDex = Nothing
        main = MyProject.Forms.LiteDex
        main.Show()
    End Sub

    <Fact>
    Sub FirstShowFillsPickerFromDataFile()
        Assert.Equal("1 - Alpha", main.cmbPkmnList.Items(0))
        Assert.Equal("5 - Epsilon", main.cmbPkmnList.Items(4))
        ' The empty rows past the file's five lines are not offered.
        Assert.Equal(5, main.cmbPkmnList.Items.Count)
    End Sub

    <Fact>
    Sub PickingShowsTypeStatsWeaknessesAndMoves()
        main.cmbPkmnList.SelectedIndex = 0
        Assert.Equal("Grass/Poison", main.lblType.Text)
        Assert.Equal({"45", "49", "49", "65", "65", "45", "318"},
                     {main.lblHP.Text, main.lblAttack.Text, main.lblDefense.Text, main.lblSpAttack.Text,
                      main.lblSpDefense.Text, main.lblSpeed.Text, main.lblTotal.Text})
        Assert.Equal("Ice (4x)" & vbCrLf & "Rock (4x)" & vbCrLf & "Fire" & vbCrLf & "Flying" & vbCrLf, main.lblWeakness.Text)
        ' The file holds 31 moves, as many as processAttacks reads.
        Assert.Equal(31, main.lstAttacks.Items.Count)
        Assert.Equal("1 - Move1 (Normal)", main.lstAttacks.Items(0))
        Assert.Equal("31 - Move31 (Normal)", main.lstAttacks.Items(30))

        main.cmbPkmnList.SelectedIndex = 4
        Assert.Equal("None", main.lblWeakness.Text)
    End Sub

    <Fact>
    Sub EvolutionButtonShowsWindowBesideMainAndHidesIt()
        main.btnEvo.PerformClick()
        Assert.False(MyProject.Forms.Evolutions.Visible)

        main.cmbPkmnList.SelectedIndex = 0
        main.btnEvo.PerformClick()
        Dim evo = MyProject.Forms.Evolutions
        Assert.True(evo.Visible)
        Assert.Equal(main.Right, evo.Left)
        Assert.Equal(main.Top, evo.Top)
        Assert.Equal("Hide &evolution path(s)", main.btnEvo.Text)

        main.btnEvo.PerformClick()
        Assert.False(evo.Visible)
        Assert.Equal("Show &evolution path(s)", main.btnEvo.Text)
    End Sub

    <Fact>
    Sub EvolutionWindowLaysOutPaths()
        main.cmbPkmnList.SelectedIndex = 0
        Dim evo = MyProject.Forms.Evolutions
        Assert.Equal("Alpha's evolution path(s)", evo.Text)
        Dim pics = evo.Controls.OfType(Of PictureBox)().ToDictionary(Function(p) p.ImageLocation)
        Assert.Equal(4, pics.Count)
        Assert.True(pics("images/1.png").Left < pics("images/2.png").Left)
        Assert.True(pics("images/2.png").Left < pics("images/3.png").Left)
        ' Branches of one path stack down the same column.
        Assert.Equal(pics("images/3.png").Left, pics("images/4.png").Left)
        Assert.Equal(pics("images/3.png").Top + 100, pics("images/4.png").Top)
        Dim texts = evo.Controls.OfType(Of Label)().Select(Function(l) l.Text).ToList()
        Assert.Subset(New HashSet(Of String)(texts), New HashSet(Of String)(
            {"Alpha", "Beta", "Gamma", "Delta", "Level 16 --->", "Trade holding" & vbCrLf & "item--->", "Level 40 --->"}))

        ' A condition with no space stays on one line.
        main.cmbPkmnList.SelectedIndex = 1
        Assert.Contains("Holdingdeepseascale--->", evo.Controls.OfType(Of Label)().Select(Function(l) l.Text))

        main.cmbPkmnList.SelectedIndex = 4
        Assert.Contains("This Pokemon does not evolve.", evo.Controls.OfType(Of Label)().Select(Function(l) l.Text))
        Assert.Empty(evo.Controls.OfType(Of PictureBox)())
    End Sub

    <Fact>
    Sub ClickingEvolutionPicturePicksThatCreature()
        main.cmbPkmnList.SelectedIndex = 0
        Dim evo = MyProject.Forms.Evolutions
        Dim pic = evo.Controls.OfType(Of PictureBox)().First(Function(p) p.ImageLocation = "images/2.png")
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pic, {EventArgs.Empty})
        Assert.Equal(1, main.cmbPkmnList.SelectedIndex)
        Assert.Equal("Beta's evolution path(s)", evo.Text)
    End Sub

    <Fact>
    Sub MinimisingMainMinimisesShownEvolutionWindow()
        main.cmbPkmnList.SelectedIndex = 0
        main.btnEvo.PerformClick()
        Dim evo = MyProject.Forms.Evolutions
        main.WindowState = FormWindowState.Minimized
        WaitFor(Function() evo.WindowState = FormWindowState.Minimized)
        Assert.Equal(FormWindowState.Minimized, evo.WindowState)
        ' As a user does from the task bar: the window manager restores the window.
        main.Activate()
        WaitFor(Function() evo.WindowState = FormWindowState.Normal)
        Assert.Equal(FormWindowState.Normal, evo.WindowState)
    End Sub

    ''' <summary>
    ''' The window manager answers a change of window state through X events, which only the
    ''' message loop delivers.
    ''' </summary>
    Private Shared Sub WaitFor(done As Func(Of Boolean))
        Dim deadline = Now.AddSeconds(5)
        Do Until done() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Sub AboutNamesProgramFromTitleAndClosesWithButton()
        main.AboutToolStripMenuItem.PerformClick()
        Dim about = MyProject.Forms.About
        Assert.True(about.Visible)
        Assert.Equal("LiteDex v0.8b", about.lblName.Text)
        about.btnClose.PerformClick()
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Sub SearchPicksFirstCreatureWhoseNameHoldsText()
        main.btnSearch.PerformClick()
        Dim search = MyProject.Forms.Search
        search.txtName.Text = "BETA"
        search.btnFind.PerformClick()
        Assert.Equal(1, main.cmbPkmnList.SelectedIndex)
        search.txtName.Text = "lph"
        search.btnFind.PerformClick()
        Assert.Equal(0, main.cmbPkmnList.SelectedIndex)
        ' Beta and Delta both hold "ta": the first one is picked.
        search.txtName.Text = "tA"
        search.btnFind.PerformClick()
        Assert.Equal(1, main.cmbPkmnList.SelectedIndex)
        Assert.Equal("", search.lblMessage.Text)
    End Sub

    <Fact>
    Sub SearchWithoutMatchOrTextKeepsPickAndSaysSo()
        main.cmbPkmnList.SelectedIndex = 0
        main.btnSearch.PerformClick()
        Dim search = MyProject.Forms.Search
        search.txtName.Text = "Zeta"
        search.btnFind.PerformClick()
        Assert.Equal(0, main.cmbPkmnList.SelectedIndex)
        Assert.Contains("Zeta", search.lblMessage.Text)
        search.txtName.Text = ""
        search.btnFind.PerformClick()
        Assert.Equal(0, main.cmbPkmnList.SelectedIndex)
        Assert.NotEqual("", search.lblMessage.Text)
    End Sub

End Class
