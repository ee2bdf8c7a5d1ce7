''' <summary>
''' Drives frmingreso as the program shows it, through its controls by name. A message box is
''' answered by a timer started before the call, which also keeps the box's text.
''' </summary>
Public Class FrmingresoTests
    Implements IDisposable

    Private ReadOnly form As New frmingreso()
    Private ReadOnly messages As New List(Of String)

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Looks up only the form's direct child controls by name; a missing name yields Nothing, so
    ''' the casts in the helpers below would then fail.
    ''' </summary>
    Private Function Ctl(name As String) As Control
        Return form.Controls(name)
    End Function

    Private Function Items(list As String) As String()
        ' Each list item is compared through its ToString text, so the assertions check what the
        ' list shows.
        Return CType(Ctl(list), ListBox).Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    Private Function Boxes() As Control()
        ' The order txtn1 to txtn4 is the order in which Grades fills the boxes and in which
        ' assertions compare their texts.
        Return {Ctl("txtn1"), Ctl("txtn2"), Ctl("txtn3"), Ctl("txtn4")}
    End Function

    Private Sub Course(index As Integer)
        CType(Ctl("cbocurso"), ComboBox).SelectedIndex = index
    End Sub

    ''' <summary>
    ''' Fills the boxes from the first one; boxes past the given grades keep their text. Setting
    ''' Text runs the form's change handlers, so the assertions after each call see the form's
    ''' reaction.
    ''' </summary>
    Private Sub Grades(ParamArray grades As String())
        For i = 0 To grades.Length - 1
            Boxes()(i).Text = grades(i)
        Next
    End Sub

    Private Sub Click(button As String)
        CType(Ctl(button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Must be called before the click or entry that opens a modal box, because that call blocks
    ''' until the box closes. The timer ticks inside the box's message loop, and each call answers
    ''' only one box.
    ''' </summary>
    Private Sub Answer(result As DialogResult)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If dialog IsNot form Then
                        ' Stopping first keeps the same timer from answering a later box.
                        timer.Stop()
                        messages.Add(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog))
                        ' The button is matched by the enum name, so DialogResult.Yes clicks the
                        ' button labelled "Yes".
                        dialog.Controls.OfType(Of Button).First(Function(b) b.Text = result.ToString()).PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    Private Sub AssertEntryReset()
        Assert.Equal("Seleccionar curso:", Ctl("cbocurso").Text)
        Assert.All(Boxes(), Sub(box) Assert.Equal("", box.Text))
        Assert.All(Boxes(), Sub(box) Assert.False(box.Enabled))
        Assert.False(Ctl("piccurso").Visible)
        Assert.False(Ctl("btnagregar").Enabled)
    End Sub

    <Fact>
    Public Sub StartOpensTheFormAndKeepsRunning()
        ' The test assembly's CodeBase URI is turned into a file path and quoted, so a path with
        ' spaces reaches mono as one argument.
        Dim exe = New Uri(GetType(frmingreso).Assembly.CodeBase).LocalPath
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True})
        ' WaitForExit(4000) returns False when the program is still running after four seconds,
        ' which is the expected case; the process is then killed so it does not outlive the test.
        Dim exited = program.WaitForExit(4000)
        If Not exited Then program.Kill()
        Assert.False(exited)
        Assert.Equal("", program.StandardError.ReadToEnd())
    End Sub

    <Fact>
    Public Sub ChoosingACourseShowsItsPictureAndEnablesTheGrades()
        Dim picture = CType(Ctl("piccurso"), PictureBox)
        Course(3)
        Assert.True(picture.Visible)
        Assert.All(Boxes(), Sub(box) Assert.True(box.Enabled))
        Assert.Same(Ctl("txtn1"), form.ActiveControl)
        ' Clearing the image before each of the twelve selections makes every index prove that it
        ' sets a picture itself.
        For index = 0 To 11
            picture.Image = Nothing
            Course(index)
            Assert.NotNull(picture.Image)
        Next
    End Sub

    <Fact>
    Public Sub GradesAreShownUpperCaseAndMoveOnUntilAllFourEnableAgregar()
        Course(0)
        Grades("a")
        Assert.Equal("A", Ctl("txtn1").Text)
        Assert.Same(Ctl("txtn2"), form.ActiveControl)
        Grades("a", "b", "c")
        Assert.Same(Ctl("txtn4"), form.ActiveControl)
        Assert.False(Ctl("btnagregar").Enabled)
        Grades("a", "b", "c", "c")
        Assert.Equal({"A", "B", "C", "C"}, Boxes().Select(Function(box) box.Text))
        Assert.True(Ctl("btnagregar").Enabled)
        ' Emptying the first three boxes while the fourth still holds "C" must disable the button
        ' again.
        Grades("", "", "", "c")
        Assert.False(Ctl("btnagregar").Enabled)
        Grades("a", "b", "c")
        Assert.True(Ctl("btnagregar").Enabled)
        ' No Answer timer was started here, so any message box would block the test.
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub AWrongGradeShowsTheErrorOnceAndClearsOnlyItsBox()
        Course(0)
        ' The timer is started first because the invalid "AB" in the second box opens a modal box.
        Answer(DialogResult.OK)
        Grades("a", "AB")
        Assert.Equal({"La evaluación es de A, B o C"}, messages)
        Assert.Equal({"A", "", "", ""}, Boxes().Select(Function(box) box.Text))
    End Sub

    <Fact>
    Public Sub AgregarNumbersTheRowsAndKeepsEachRowAcrossTheSixLists()
        ' Indices 6 and 11 are the courses named in the lstcurso assertion; row i of each of the
        ' six lists belongs to the same entry.
        Course(6)
        Grades("a", "b", "c", "a")
        Click("btnagregar")
        Course(11)
        Grades("c", "c", "b", "b")
        Click("btnagregar")
        Assert.Equal({"1", "2"}, Items("lstn"))
        Assert.Equal({"Edeucación para el Trabajo", "Matemática"}, Items("lstcurso"))
        Assert.Equal({"A", "C"}, Items("lstn1"))
        Assert.Equal({"B", "C"}, Items("lstn2"))
        Assert.Equal({"C", "B"}, Items("lstn3"))
        Assert.Equal({"A", "B"}, Items("lstn4"))
    End Sub

    <Fact>
    Public Sub NuevoResetsTheEntryAndKeepsTheLists()
        Course(2)
        Grades("a", "b", "c", "a")
        Click("btnagregar")
        Click("btnnuevo")
        AssertEntryReset()
        Assert.Equal({"Ciencias Sociales"}, Items("lstcurso"))
        Assert.Equal({"1"}, Items("lstn"))
    End Sub

    <Fact>
    Public Sub ReiniciarEmptiesTheListsAndRestartsTheNumbering()
        For Each index In {0, 1}
            Course(index)
            Grades("a", "b", "c", "a")
            Click("btnagregar")
        Next
        ' After the reset, a new entry must be numbered 1 again, not 3.
        Click("btnreiniciar")
        AssertEntryReset()
        For Each list In {"lstn", "lstcurso", "lstn1", "lstn2", "lstn3", "lstn4"}
            Assert.Empty(Items(list))
        Next
        Course(4)
        Grades("b", "b", "b", "b")
        Click("btnagregar")
        Assert.Equal({"1"}, Items("lstn"))
    End Sub

    <Theory>
    <InlineData("btnnuevo")>
    <InlineData("btnreiniciar")>
    Public Sub TheSameCourseChosenAgainAfterAResetIsStored(reset As String)
        ' The theory runs once per reset button; choosing index 6 again after the reset must still
        ' enable the boxes and store the course.
        Course(6)
        Grades("a", "b", "c", "a")
        Click("btnagregar")
        Click(reset)
        Course(6)
        Assert.All(Boxes(), Sub(box) Assert.True(box.Enabled))
        Grades("b", "b", "b", "c")
        Click("btnagregar")
        Assert.Equal("Edeucación para el Trabajo", Items("lstcurso").Last())
        Assert.Equal("C", Items("lstn4").Last())
    End Sub

    <Fact>
    Public Sub SalirClosesOnlyWhenAnsweredYes()
        ' Answering No must leave the form open; both clicks show the same question, which the
        ' messages assertion checks.
        Answer(DialogResult.No)
        Click("btnsalir")
        Assert.False(form.IsDisposed)
        Answer(DialogResult.Yes)
        Click("btnsalir")
        Assert.Equal({"¿Estás seguro/a de salir?", "¿Estás seguro/a de salir?"}, messages)
        Assert.True(form.IsDisposed)
    End Sub
End Class
