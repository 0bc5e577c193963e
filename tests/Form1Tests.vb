Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Xunit

'Drives Form1 through its controls, as a user would. Kits written here go into the Kit_Lib
'folder that the program's build copies beside the tests, and are deleted afterwards.
Public Class Form1Tests
    ''' <summary>
    ''' Kit files live in this folder, and every kit a test writes here is deleted by CloseForm.
    ''' </summary>
    Private ReadOnly kitDir As String = Path.Combine(Application.StartupPath, "Kit_Lib")

    ''' <summary>
    ''' Takes kit files as file-name and content pairs, so an odd count fails on the missing
    ''' content. The files are written before the form is built, so the new form lists them when it
    ''' starts.
    ''' </summary>
    Private Function OpenForm(ParamArray kits() As String) As Form1
        For i As Integer = 0 To kits.Length - 1 Step 2
            File.WriteAllText(Path.Combine(kitDir, kits(i)), kits(i + 1))
        Next
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Closes the form first and then deletes every kit file except E12.TXT. A test that needs one
    ''' of its own kits in a later window has to write it again.
    ''' </summary>
    Private Sub CloseForm(form As Form1)
        form.Close()
        For Each kit In Directory.GetFiles(kitDir)
            If Path.GetFileName(kit) <> "E12.TXT" Then File.Delete(kit)
        Next
    End Sub

    Private Sub SetModes(form As Form1, single_ As Boolean, serial As Boolean, parallel As Boolean, both As Boolean)
        form.chkMode_Single.Checked = single_
        form.chkMode_Serial.Checked = serial
        form.chkMode_Parallel.Checked = parallel
        form.chkMode_SerialParallel.Checked = both
    End Sub

    ''' <summary>
    ''' IndexOf gives -1 for a kit that is not listed, and that clears the combo box selection
    ''' instead of choosing a kit.
    ''' </summary>
    Private Sub ChooseKit(form As Form1, kit As String)
        form.comboLibrary.SelectedIndex = form.comboLibrary.Items.IndexOf(kit)
    End Sub

    'Runs action and returns the text of the message box it shows, which is closed. Mono's message box
    'is a form in Application.OpenForms that keeps its text in the field msgbox_text.
    Private Function MessageOf(action As Action) As String
        ' The timer ticks on the UI thread while the modal message box runs its own message loop.
        ' Reading the box's text and closing it there is what lets action return. If no other form
        ' appears, the result stays Nothing.
        Dim shown As String = Nothing
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    ' Any open form that is not Form1 counts as the message box. The timer stops
                    ' at the first one, so only one box is read.
                    If TypeOf open IsNot Form1 Then
                        timer.Stop()
                        shown = CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return shown
    End Function

    'Types the desired value, presses Go (or Enter in the value box) and returns the rows' resistors.
    Private Function Calculate(form As Form1, desired As String, Optional pressEnter As Boolean = False) As String()
        form.tbDesiredValue.Text = desired
        If pressEnter Then
            ' OnKeyDown is protected, so reflection is the only way to send Enter to the text box
            ' as if it had been typed.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).
                Invoke(form.tbDesiredValue, {New KeyEventArgs(Keys.Enter)})
        Else
            form.btGo.PerformClick()
        End If
        ' Column 3 holds the resistor circuit text. Columns 0 to 2 hold the error rate, the error
        ' value and the resulting value, in the order the row test checks them.
        Return (From row As ListViewItem In form.lstResult.Items Select row.SubItems(3).Text).ToArray()
    End Function

    <Fact>
    Public Sub StartListsTheKitFilesInAnyCase()
        ' notes.doc must not be listed, but lower.txt must be, as "lower". So the extension is
        ' matched in any case and is dropped from the name, and E12 comes from the kept E12.TXT.
        Dim form = OpenForm("lower.txt", "1K", "notes.doc", "1K")
        Try
            Assert.Equal("Resistance Calculator (Build: V1.0)", form.Text)
            ' The items are sorted first, so the order the form lists them in is not tested.
            Assert.Equal({"E12", "lower"}, form.comboLibrary.Items.Cast(Of String)().OrderBy(Function(x) x))
        Finally
            CloseForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingAKitListsItsValuesThreeToALine()
        Dim form = OpenForm("BAD.TXT", "10R, 1X")
        Try
            ChooseKit(form, "E12")
            Assert.Equal("10R," & vbTab & "12R," & vbTab & "15R," & vbTab, form.tbLibDetail.Lines(0))
            Assert.Equal("1M," & vbTab, form.tbLibDetail.Lines(20))

            ' "1X" cannot be read as a value, so loading BAD raises the error box and leaves the
            ' detail box empty.
            Assert.Equal("Load Resistor List Error!", MessageOf(Sub() ChooseKit(form, "BAD")))
            Assert.Equal("", form.tbLibDetail.Text)
            ChooseKit(form, "E12")     'so that no later run starts with the bad kit
        Finally
            CloseForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub GoListsTheMatchesOfTheCheckedModesBestFirst()
        Dim form = OpenForm()
        Try
            ChooseKit(form, "E12")
            SetModes(form, True, True, False, False)
            ' Lowercase input is accepted. The exact match sorts first with 0.00%, is selected,
            ' and shows its value with two decimals.
            Dim rows = Calculate(form, "4k7")
            Assert.Equal("4K7", rows(0))
            Assert.Equal("0.00%", form.lstResult.Items(0).Text)
            Assert.Equal(0, form.lstResult.SelectedIndices(0))
            Assert.Equal("4700.00", form.lblDetail_Value.Text)
            Assert.Contains("2K2 + 2K7", rows)
            ' With parallel unchecked, no parallel pair may appear.
            Assert.DoesNotContain(rows, Function(r) r.Contains("||"))

            SetModes(form, False, False, True, False)
            rows = Calculate(form, "4K7", pressEnter:=True)
            ' 6K8 || 15K is 6800·15000/21800, about 4678.9, or -0.45% from 4700, and it ranks
            ' first among the parallel pairs.
            Assert.Equal("6K8 || 15K", rows(0))
            Assert.All(rows, Sub(r) Assert.Matches("^\S+ \|\| \S+$", r))

            form.tbDesiredValue.Text = "4X7"
            ' The invalid text must raise the box without clearing the earlier rows, so Items(1)
            ' below needs at least two parallel rows.
            Assert.Equal("Input Invalid!", MessageOf(Sub() form.btGo.PerformClick()))
            form.lstResult.SelectedIndices.Clear()
            form.lstResult.Items(1).Selected = True      'the rows of the last search still answer
            Assert.Equal(form.lstResult.Items(1).SubItems(2).Text, form.lblDetail_Value.Text)
        Finally
            CloseForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingARowShowsItsValuesAndCircuit()
        Dim form = OpenForm()
        Try
            ChooseKit(form, "E12")
            SetModes(form, True, True, True, True)
            Dim rows = Calculate(form, "4K7")
            ' Each tuple holds a row pattern for one circuit shape, the chart that must be the
            ' only one visible, and the resistor labels that must show, in name order.
            For Each circuit In {("^\S+$", form.picChart_1, "lbl_R1_single"),
                                 ("^\S+ \+ \S+$", form.picChart_2, "lbl_R1_Serial lbl_R2_Serial"),
                                 ("^\S+ \|\| \S+$", form.picChart_3, "lbl_R1_Parallel lbl_R2_Parallel"),
                                 ("^\( \S+ \|\| \S+ \) \+ \S+$", form.picChart_4, "lbl_R1_SandP lbl_R2_SandP lbl_R3_SandP")}
                ' Every shape must appear among the rows, because an index of -1 would fail in
                ' Items.
                Dim i = Array.FindIndex(rows, Function(r) Regex.IsMatch(r, circuit.Item1))
                Dim row = form.lstResult.Items(i)
                form.lstResult.SelectedIndices.Clear()
                row.Selected = True
                Assert.Equal({row.Text, row.SubItems(1).Text, row.SubItems(2).Text},
                             {form.lblDetail_ErrorRate.Text, form.lblDetail_ErrorValue.Text, form.lblDetail_Value.Text})
                Assert.Equal({circuit.Item2}, {form.picChart_1, form.picChart_2, form.picChart_3, form.picChart_4}.Where(Function(p) p.Visible))
                ' Splits the row text into its resistor names in order by dropping spaces,
                ' parentheses, pipes and plus signs.
                Dim resistors = Regex.Matches(rows(i), "[^ ()|+]+").Cast(Of Match)().Select(Function(m) m.Value)
                ' The labels sorted by name, R1 then R2 then R3, must pair in order with the
                ' resistors taken from the row text.
                Assert.Equal(circuit.Item3.Split(" "c).Zip(resistors, Function(name, r) name & "=" & r),
                             From label In form.GroupBox2.Controls.OfType(Of Label)()
                             Where label.Visible AndAlso label.Name.StartsWith("lbl_R")
                             Order By label.Name Select label.Name & "=" & label.Text)
            Next
        Finally
            CloseForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub KitModesAndDesiredValueComeBackInANewWindow()
        Dim form = OpenForm("OTHER.TXT", "1K")
        ChooseKit(form, "OTHER")
        SetModes(form, False, True, False, True)
        form.tbDesiredValue.Text = "3K3"
        ' The mode and value settings made above are expected to survive closing. CloseForm
        ' deletes OTHER.TXT, so it is written again before the second window opens.
        CloseForm(form)

        form = OpenForm("OTHER.TXT", "1K")
        Try
            Assert.Equal("OTHER", form.comboLibrary.Text)
            ' The kit's values are loaded again, not only its name.
            Assert.Equal("1K," & vbTab, form.tbLibDetail.Text)
            Assert.Equal({False, True, False, True}, {form.chkMode_Single.Checked, form.chkMode_Serial.Checked,
                                                      form.chkMode_Parallel.Checked, form.chkMode_SerialParallel.Checked})
            Assert.Equal("3K3", form.tbDesiredValue.Text)
            ' Leaves E12 as the kit the next window starts with.
            ChooseKit(form, "E12")
        Finally
            CloseForm(form)
        End Try

        For run As Integer = 1 To 2     'the first of these runs chooses nothing
            form = OpenForm()
            Try
                Assert.Equal("E12", form.comboLibrary.Text)
                Assert.StartsWith("10R,", form.tbLibDetail.Text)
            Finally
                CloseForm(form)
            End Try
        Next
    End Sub

    <Fact>
    Public Sub ResistorTextForms()
        Using form As New Form1()
            ' The private parser takes text and a ByRef Double. Invoke writes that output back
            ' into args(1).
            Dim parse = GetType(Form1).GetMethod("TextToResistorValue", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim culture = Threading.Thread.CurrentThread.CurrentCulture
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")    'comma as decimal separator
            Try
                ' A letter R, K or M stands for the decimal point and the multiplier at once.
                ' "10R5" must give 10.5 even under a comma culture, and leading spaces are
                ' accepted.
                For Each example In {("47", 47.0), (" 47r", 47.0), ("4k7", 4700.0), ("34K0", 34000.0), ("10R5", 10.5), ("2M2", 2200000.0), ("100K", 100000.0)}
                    Dim args As Object() = {example.Item1, 0.0}
                    Assert.True(CBool(parse.Invoke(form, args)), example.Item1)
                    Assert.Equal(example.Item2, CDbl(args(1)), 6)
                Next
                ' A refused text returns False and leaves the output argument unchanged at 1.0.
                Dim refused As Object() = {"4R7K5", 1.0}
                Assert.False(CBool(parse.Invoke(form, refused)))
                Assert.Equal(1.0, refused(1))
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LimitIsFivePercentInclusiveAndRowsRankByAbsoluteRate()
        ' Against 100, 95R and 105R are exactly 5% and must be kept. 94R9 and 105R1 are 5.1% and
        ' must be dropped.
        Dim form = OpenForm("RULES.TXT", "105R1, 96R, 95R, 102R, 94R9, 98R, 103R, 105R")
        Try
            ChooseKit(form, "RULES")
            SetModes(form, True, False, False, False)
            Dim rows = Calculate(form, "100")
            ' The names are sorted before comparing, because rows with equal rates (98R and 102R,
            ' or 95R and 105R) may come in either order.
            Assert.Equal({"102R", "103R", "105R", "95R", "96R", "98R"}, rows.OrderBy(Function(r) r))
            ' The absolute rates must not fall from row to row: 2, 2, 3, 4, 5, 5.
            Assert.Equal({2.0, 2.0, 3.0, 4.0, 5.0, 5.0},
                         From row As ListViewItem In form.lstResult.Items Select Math.Abs(CDbl(row.Text.TrimEnd("%"c))))
        Finally
            CloseForm(form)
        End Try
    End Sub

    <Fact>
    Public Sub CombinationsComputeTheirValuesAndSkipZeroEntries()
        Dim form = OpenForm("ZERO.TXT", "10K, 1K, 0R")
        Try
            ChooseKit(form, "ZERO")
            SetModes(form, True, True, True, True)
            ' 10K || 1K is 10000000/11000, or 909.09, and adding 1K gives 1909.09, 0.48% from
            ' 1900. 1K || 1K uses one kit value twice, giving 500 plus 10K, or 10500.
            For Each example In {("11K", "10K + 1K", "11000.00"), ("909R", "10K || 1K", "909.09"), ("1K9", "( 10K || 1K ) + 1K", "1909.09"),
                                 ("10K5", "( 1K || 1K ) + 10K", "10500.00")}
                Assert.Equal(example.Item2, Calculate(form, example.Item1)(0))
                Assert.Equal(example.Item3, form.lblDetail_Value.Text)
            Next
            ' 10K is 4.17% from 9600 and is the only row. No form using 0R may be listed, even
            ' though adding 0R gives the same value.
            Assert.Equal({"10K"}, Calculate(form, "9K6"))           'not 10K + 0R
            ' 10K || 10K is exactly 5000, and 10K || 0R, which gives zero, is not offered either.
            Assert.Equal({"10K || 10K"}, Calculate(form, "5K"))     'not ( 10K || 10K ) + 0R
        Finally
            CloseForm(form)
        End Try
    End Sub
End Class
