''' <summary>
''' Drives Form1 as a user would: types into its boxes, picks its unit buttons, clicks its
''' Calculate buttons and reads its labels. Runs under an X display (xvfb-run).
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own Form1, since the test class is constructed once per test and disposed
    ''' after it.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' The form is shown so its controls get window handles, which Focus and Focused in the
        ' tests below need.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(name As String, Optional owner As Form = Nothing) As Control
        ' Searches nested containers too, and Single throws if the name matches no control or more
        ' than one.
        Return If(owner, form).Controls.Find(name, True).Single()
    End Function

    ''' <summary>Fills the boxes given as name, text pairs, clicks the button and returns the label.</summary>
    Private Function Calculate(button As String, label As String, ParamArray boxes As String()) As String
        ' The boxes array holds name and text pairs, so an odd length would read past its end.
        For i = 0 To boxes.Length - 1 Step 2
            Find(boxes(i)).Text = boxes(i + 1)
        Next
        ' Moving focus to the button first, as a real click would, means a box is focused
        ' afterwards only if the form put focus there.
        Find(button).Focus()
        CType(Find(button), Button).PerformClick()
        Return Find(label).Text
    End Function

    <Fact>
    Public Sub StartOpensForm1WithUhCheckedAndResultsEmpty()
        Dim program = GetType(Form1).Assembly
        ' Runs the program's real entry point on its own STA thread, which Windows Forms needs and
        ' whose message loop would otherwise block the test.
        Dim start As New Threading.Thread(Sub() program.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        start.SetApartmentState(Threading.ApartmentState.STA)
        start.Start()
        Dim main As Form1 = Nothing
        For i = 1 To 100
            ' Skips the fixture's own form and polls for up to about ten seconds.
            main = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f IsNot form)
            If main IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(main)
        Dim seen As String = Nothing
        ' The form belongs to the other thread, so its controls are read and it is closed through
        ' Invoke.
        main.Invoke(Sub()
                        seen = String.Join("|", main.Visible, CType(Find("RadioButton2_uH", main), RadioButton).Checked,
                                           Find("lblTurnsA", main).Text, Find("lblAL_B", main).Text, Find("lbl_Ind_C", main).Text)
                        main.Close()
                    End Sub)
        Assert.Equal("True|True|||", seen)
        Assert.True(start.Join(10000), "closing the main form ends the program")
    End Sub

    <Fact>
    Public Sub TurnsFromInductanceAndAL()
        Assert.Equal("200", Calculate("CalculateA", "lblTurnsA", "tbIndA", "100", "tbALa", "25"))
    End Sub

    <Fact>
    Public Sub ALFromTurnsAndInductance()
        Assert.Equal("25", Calculate("CalculateB", "lblAL_B", "tbTurnsB", "200", "tbInductanceB", "100"))
    End Sub

    <Fact>
    Public Sub InductanceFromTurnsAndAL()
        ' The expected values fit inductance = AL × (turns/100)², here 40 × (50/100)² = 10 uH.
        Assert.Equal("10 uH", Calculate("CalculateC", "lbl_Ind_C", "tbTurns_C", "50", "tbAL_C", "40"))
    End Sub

    <Theory>
    <InlineData("RadioButton_nH", "RadioButtonB_nH", "100000")>
    <InlineData("RadioButton3_mH", "RadioButtonB_mH", "0.1")>
    Public Sub UnitButtonsScaleTheInductance(unitA As String, unitB As String, inductance As String)
        ' Switching to nH or mH means 100000 nH and 0.1 mH both stand for the 100 uH of the plain
        ' test.
        CType(Find(unitA), RadioButton).PerformClick()
        CType(Find(unitB), RadioButton).PerformClick()
        Assert.Equal("200", Calculate("CalculateA", "lblTurnsA", "tbIndA", inductance, "tbALa", "25"))
        Assert.Equal("25", Calculate("CalculateB", "lblAL_B", "tbTurnsB", "200", "tbInductanceB", inductance))
    End Sub

    <Theory>
    <InlineData("10", "40", "400 nH")>
    <InlineData("100", "1000", "1 mH")>
    <InlineData("1000", "10000", "error")>
    Public Sub InductanceShowsNHBelow1uHAndMHFrom1000uHAndErrorFrom1e6uH(turns As String, al As String, shown As String)
        ' Using the same rule, 10 turns and AL 40 give 0.4 uH, 100 and 1000 give 1000 uH, and 1000
        ' and 10000 reach 1000000 uH.
        Assert.Equal(shown, Calculate("CalculateC", "lbl_Ind_C", "tbTurns_C", turns, "tbAL_C", al))
    End Sub

    <Theory>
    <InlineData("CalculateA", "lblTurnsA", "tbIndA", "", "tbALa", "25")>
    <InlineData("CalculateB", "lblAL_B", "tbInductanceB", "abc", "tbTurnsB", "200")>
    <InlineData("CalculateC", "lbl_Ind_C", "tbAL_C", "", "tbTurns_C", "50")>
    Public Sub EmptyOrBadBoxTakesFocusAndShowsNoResult(button As String, label As String, box As String, bad As String, other As String, value As String)
        Assert.Equal("", Calculate(button, label, box, bad, other, value))
        Assert.True(Find(box).Focused)
    End Sub

    <Fact>
    Public Sub ProgramFolderHoldsTheALValuesTable()
        ' CodeBase is a file URI, so it is turned into a local path to find the program folder.
        Dim program = New Uri(GetType(Form1).Assembly.CodeBase).LocalPath
        Dim page = IO.Path.Combine(IO.Path.GetDirectoryName(program), "ALvalues.htm")
        Assert.Contains("<td>T-50-2</td>", IO.File.ReadAllText(page))
    End Sub
End Class
