Imports System.IO        'Load Resistor list (text format) from file
Imports System.Diagnostics    'Open webBrowser
Imports System.Windows.Forms
Imports System.Drawing

Public Class Form1

    ''' <summary>
    ''' One kit entry: its numeric value and the upper-cased text it was read from, which is what
    ''' results display.
    ''' </summary>
    Private Class RES_UNIT
        Public rValue As Double
        Public express As String

        Public Sub New(ByVal Value As Double, ByVal strExp As String)
            rValue = Value
            express = strExp
        End Sub
    End Class
    Private g_KitDir As String = ""
    Private g_KitPath As String = ""
    Private g_ResistorList As New ArrayList
    Private g_ValueList As New ArrayList

    ''' <summary>
    ''' One match: the resulting value, the signed error (value minus desired), the signed and
    ''' absolute rate in percent, the connection type, and up to three resistor texts in Res(0..2).
    ''' Only the mixed type's display reads Res(2).
    ''' </summary>
    Private Class VAL_UNIT
        Public Value As Double
        Public ErrorRateAbs As Double
        Public ErrorRate As Double
        Public ErrorValue As Double
        Public type As CAL_TYPE
        Public Res() As String
        Public Express As String

        Public Sub New()
            ReDim Res(2)
        End Sub
    End Class

    ''' <summary>
    ''' Selects which circuit picture and labels the detail panel shows.
    ''' </summary>
    Private Enum CAL_TYPE
        TYPE_SINGLE = 0
        TYPE_SERIAL = 1
        TYPE_PARALLEL = 2
        TYPE_SERIALANDPARALLEL = 3
    End Enum
    ''' <summary>
    ''' Maximum absolute error in percent, inclusive.
    ''' </summary>
    Const cstMaxErrorRate As Double = 5
    Private g_DesiredValue As Double
    Private cstRESLableBkColor As Color = Color.FromArgb(255, 252, 248)

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        g_ResistorList.Clear()
        g_ValueList.Clear()
        ' The check boxes, desired value and library name are bound to settings with
        ' OnPropertyChanged, so saving here persists their current state.
        My.Settings.Save()            'Save user setting to disk
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strFile As String
        Text = Text & " (Build: V" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & ")"
        'Set lable background color
        lbl_R1_single.BackColor = cstRESLableBkColor
        lbl_R1_Serial.BackColor = cstRESLableBkColor
        lbl_R2_Serial.BackColor = cstRESLableBkColor
        lbl_R1_Parallel.BackColor = cstRESLableBkColor
        lbl_R2_Parallel.BackColor = cstRESLableBkColor
        lbl_R1_SandP.BackColor = cstRESLableBkColor
        lbl_R2_SandP.BackColor = cstRESLableBkColor
        lbl_R3_SandP.BackColor = cstRESLableBkColor

        'Load resistor kit name list to library-combobox
        g_KitDir = Application.StartupPath() & "\Kit_Lib"
        comboLibrary.Items.Clear()
        ' Directory.GetFiles throws if the Kit_Lib folder does not exist beside the executable.
        For Each strFile In Directory.GetFiles(g_KitDir)
            ' The extension is compared upper-cased, so ".txt" and ".TXT" both match.
            If (Path.GetExtension(strFile).ToUpper = ".TXT") Then
                comboLibrary.Items.Add(Path.GetFileNameWithoutExtension(strFile))
            End If
        Next
        ' The combo is a DropDownList bound to the TXT_COMBO_LIB setting. A saved name can only
        ' match an entry once the items exist, which is why settings are reloaded after the list
        ' is filled.
        My.Settings.Reload()    'reload user setting after update library list
        comboLibrary.Text = My.Settings.TXT_COMBO_LIB    'select the saved kit again
    End Sub
    '--------------------------------------------------------------------
    ' Function: convert resistor-value from text-format (ex: "34k0", "10R5") to double
    ' Para1: (input  as String)     - resistor-value text (trimmed and upper-cased). return False if txt don't conform resistance format.
    ' Para2: (output as Double)     - resistor value after convert
    ' Return: (boolean)             - True = convert-sucess, False = Fail
    '----------------------------------------------------------------------
    Private Function TextToResistorValue(ByRef resTxt As String, ByRef rValue As Double) As Boolean
        Dim bConvertOK As Boolean = False
        Dim nKFactor As Double
        Dim tmpChar As String
        Dim subResTxt As String
        Dim unitChar As String
        Dim i As Integer
        Dim nMaxLen As Integer

        ' resTxt is ByRef, so the caller's variable or property is written back trimmed and
        ' upper-cased. The button handler passes tbDesiredValue.Text, and the kit loader stores
        ' the upper-cased text the same way.
        resTxt = Trim(resTxt)
        resTxt = resTxt.ToUpper

        If (resTxt.Length > 0) Then
            subResTxt = ""
            unitChar = ""
            nMaxLen = resTxt.Length     'get length of resistor text
            For i = 1 To nMaxLen        'start at char = 1 to last char
                tmpChar = GetChar(resTxt, i)         '<    Get single character from user text.
                tmpChar = tmpChar.ToUpper

                ' A unit letter acts as the decimal point when anything follows it, and only sets
                ' the multiplier when it is last: "34K0" becomes "34.0" x 1000 = 34000, "10R5"
                ' becomes 10.5, and "100K" becomes 100000. If several unit letters appear, the
                ' last one sets the multiplier.
                If ((tmpChar = "M") Or (tmpChar = "K") Or (tmpChar = "R")) Then
                    'if char belong-to "M, K, R" mean current char is unit. 
                    'In this case convert-time always < resistor text.length. Surely we can read next char
                    If (i < nMaxLen) Then
                        subResTxt = subResTxt & "."     'unit character have '.' after
                    End If
                    unitChar = tmpChar
                Else
                    subResTxt = subResTxt & tmpChar
                End If
            Next

            nKFactor = 1
            Select Case unitChar
                Case "M"
                    nKFactor = 1000 * 1000
                Case "K"
                    nKFactor = 1000
                ' "R" and no letter both keep a multiplier of 1, so "47" and "47R" both give 47.
                Case "R"
            End Select

            ' The text is read with the invariant culture, as its decimal point is always "." here.
            ' Any text Double.Parse rejects, such as a second decimal point from two inner unit
            ' letters, is caught here and returns False with rValue left as it was.
            Try
                rValue = Double.Parse(subResTxt, System.Globalization.CultureInfo.InvariantCulture)
                rValue = rValue * nKFactor
                bConvertOK = True
            Catch ex As Exception
            End Try
        Else        'if user text is empty, convert current this is successful
            ' Empty text counts as success but leaves rValue untouched, so the caller keeps
            ' whatever value it already had.
            Return True
        End If

        Return bConvertOK
    End Function

    Private Sub comboLibrary_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboLibrary.SelectedIndexChanged
        Dim resVal As Double        'Resitor value after convert from text
        Dim resUnit As RES_UNIT
        Dim strLine As String       'contain data for single line from resistor list: each value separate by ","
        Dim arrValue() As String
        Dim nCountInLine As Integer 'display 3 resistor value per line, If nCountInLine >= 3 mean endl and nCountInLine will clear to 0
        Dim bAllConvertOK As Boolean
        Dim RESFILE As StreamReader

        ' Text is empty while nothing is selected, e.g. when the kit folder has no .TXT files.
        If (Me.comboLibrary.Text.Length = 0) Then
            Exit Sub
        End If
        My.Settings.TXT_COMBO_LIB = Me.comboLibrary.Text   'remember the chosen kit
        'get new library-path
        g_KitPath = g_KitDir & "\" & Me.comboLibrary.Text & ".TXT"

        ' Encoding.Default reads the file with the system ANSI code page. Windows file names
        ' ignore case, so a kit saved as .txt still opens with the ".TXT" path.
        RESFILE = New StreamReader(g_KitPath, System.Text.Encoding.Default)

        strLine = ""
        bAllConvertOK = True
        nCountInLine = 0
        tbLibDetail.Text = ""
        g_ResistorList.Clear()
        Do While Not RESFILE.EndOfStream
            strLine = RESFILE.ReadLine
            '-------------------------------------
            'Get resistor value and init g_resisterlist
            '-------------------------------------
            arrValue = Split(strLine, ",")      ' each line have multiple value (test, test, test ...)

            For i As Integer = 0 To arrValue.Length - 1
                arrValue(i) = Trim(arrValue(i))     'clear space(" ") 

                If (arrValue(i).Length > 0) Then    'only convert and init if have resistor value, some case last item in line is Empty("")
                    tbLibDetail.Text = tbLibDetail.Text & arrValue(i) & "," & vbTab       'just display data into textbox
                    nCountInLine += 1       'update number of item in line -> handle xuong dong

                    If nCountInLine >= 3 Then    'start a new display line after 3 items
                        nCountInLine = 0
                        tbLibDetail.Text = tbLibDetail.Text & vbCrLf
                    End If
                    '----------------------------------------
                    'Convert resistor value from Text to double-value
                    '----------------------------------------
                    If (TextToResistorValue(arrValue(i), resVal) = False) Then  'TextToResistorValue is function logic recieve text and convert to double
                        bAllConvertOK = False
                        ' Exit Do leaves both the For and the Do loop, and the block below
                        ' discards everything read so far, so a kit loads completely or not at
                        ' all.
                        Exit Do
                    End If
                    resUnit = New RES_UNIT(resVal, arrValue(i))
                    ' Duplicate entries in a file stay as separate items, so the same combination
                    ' can be listed more than once.
                    g_ResistorList.Add(resUnit)     'resistor list mean g_ResistorList contain resistor objects.(Value as double and string express in text)
                End If
            Next

        Loop

        RESFILE.Close()
        'Can not convert all data in library to resistor value
        If bAllConvertOK = False Then
            tbLibDetail.Text = ""
            g_ResistorList.Clear()
            MsgBox("Load Resistor List Error!")
        End If
    End Sub
    Public Sub Calculate_Single()
        Dim nRESError As Double
        Dim nERRValue As Double
        Dim item As RES_UNIT
        Dim valItem As VAL_UNIT

        lblState.Text = "Calculate: Single ..."
        lblState.Refresh()

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = g_ResistorList.Count
        ProgressBar1.Value = 0

        For Each item In g_ResistorList
            ' ErrorValue is positive when the combination is above the desired value.
            nERRValue = (item.rValue - g_DesiredValue)  'calculation the error-value
            ' With a desired value of 0, an exact 0 match is forced to 0% because 0/0 would give
            ' NaN. Any other value divided by 0 gives an infinite rate, which fails the limit
            ' test, since Double division does not throw.
            If (((g_DesiredValue = 0) And (nERRValue = 0))) Then
                nRESError = 0
            Else
                nRESError = nERRValue / g_DesiredValue * 100  'calculation the error-rate (pecent)
            End If

            ' The limit is inclusive and applies to both signs. For a desired 1000, values 950
            ' through 1050 are kept; 1047 gives an error of 47 and a rate of 4.7%.
            If (Math.Abs(nRESError) <= cstMaxErrorRate) Then    'only add to resolve list if current error-rate is low than global setting
                valItem = New VAL_UNIT()
                valItem.ErrorRateAbs = Math.Abs(nRESError)
                valItem.ErrorRate = nRESError
                valItem.ErrorValue = nERRValue
                valItem.type = CAL_TYPE.TYPE_SINGLE
                valItem.Value = item.rValue
                valItem.Res(0) = item.express
                valItem.Express = item.express

                g_ValueList.Add(valItem)
            End If

            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
        Next
    End Sub
    Public Sub Calculate_Serial()
        Dim resLen As Integer       'number of item in the library
        Dim res1, res2 As RES_UNIT  'resolve object 1 process
        Dim nRESError As Double     'Error-rate calculate from nERRValue/g_DesiredValue (in percent)
        Dim nERRValue As Double     'sum or sub aboslute-value
        Dim nRESValue As Double     'value calculate
        Dim i, j As Integer
        Dim valItem As VAL_UNIT     'save resolve object 2 result

        'if the library is empty exit this procedure
        If g_ResistorList.Count < 1 Then
            Exit Sub
        End If

        resLen = g_ResistorList.Count       'get number of item in the library

        lblState.Text = "Calculate: Serial ..."
        lblState.Refresh()

        ProgressBar1.Minimum = 0
        ' The bar advances once per outer index, so Maximum must equal the outer loop count;
        ' ProgressBar throws if Value goes past Maximum.
        ProgressBar1.Maximum = g_ResistorList.Count
        ProgressBar1.Value = 0

        For i = 0 To resLen - 1
            res1 = g_ResistorList.Item(i)

            ' Zero-value entries are skipped in every combination; in the parallel and mixed forms
            ' two zeros would make 0/0.
            If (res1.rValue <> 0) Then                  'only calculate when assume value is greater and don't equal to zero

                ' j starts at i, so each unordered pair is tried once and an entry may be paired
                ' with itself. n entries give n(n+1)/2 pairs, e.g. 5050 for 100 entries.
                For j = i To resLen - 1
                    res2 = g_ResistorList.Item(j)

                    If (res2.rValue <> 0) Then
                        nRESValue = res1.rValue + res2.rValue    'cong'
                        nERRValue = nRESValue - g_DesiredValue    'Sai so
                        nRESError = nERRValue / g_DesiredValue * 100 'Phan tram sai so
                        'Check if calculate result can satisfy
                        If (Math.Abs(nRESError) <= cstMaxErrorRate) Then
                            valItem = New VAL_UNIT()
                            valItem.ErrorRateAbs = Math.Abs(nRESError)
                            valItem.ErrorRate = nRESError
                            valItem.ErrorValue = nERRValue
                            valItem.type = CAL_TYPE.TYPE_SERIAL
                            valItem.Value = nRESValue
                            valItem.Res(0) = res1.express
                            valItem.Res(1) = res2.express
                            valItem.Res(2) = 0
                            valItem.Express = res1.express & " + " & res2.express
                            g_ValueList.Add(valItem)
                        End If
                    End If
                Next
            End If

            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
        Next
    End Sub
    Public Sub Calculate_Parallel()
        Dim resLen As Integer       'number of item in the library
        Dim res1, res2 As RES_UNIT  'resolve object 1 process
        Dim nRESError As Double     'Error-rate calculate from nERRValue/g_DesiredValue (in percent)
        Dim nERRValue As Double     'sum or sub aboslute-value
        Dim nRESValue As Double     'value calculate
        Dim i, j As Integer
        Dim valItem As VAL_UNIT     'save resolve object 2 result

        'if the library is empty exit this procedure
        If g_ResistorList.Count < 1 Then
            Exit Sub
        End If

        resLen = g_ResistorList.Count       'get number of item in the library

        lblState.Text = "Calculate: Parallel ..."
        lblState.Refresh()

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = g_ResistorList.Count
        ProgressBar1.Value = 0

        For i = 0 To resLen - 1
            res1 = g_ResistorList.Item(i)

            If (res1.rValue <> 0) Then

                For j = i To resLen - 1
                    res2 = g_ResistorList.Item(j)

                    If (res2.rValue <> 0) Then
                        ' Product over sum: 10000 || 10000 = 5000, and 4700 || 10000 is about
                        ' 3197.28.
                        nRESValue = (res1.rValue * res2.rValue) / (res1.rValue + res2.rValue)
                        nERRValue = nRESValue - g_DesiredValue
                        nRESError = nERRValue / g_DesiredValue * 100

                        'Check if calculate result can satisfy
                        If (Math.Abs(nRESError) <= cstMaxErrorRate) Then

                            valItem = New VAL_UNIT()
                            valItem.ErrorRateAbs = Math.Abs(nRESError)
                            valItem.ErrorRate = nRESError
                            valItem.ErrorValue = nERRValue
                            valItem.type = CAL_TYPE.TYPE_PARALLEL
                            valItem.Value = nRESValue
                            valItem.Res(0) = res1.express
                            valItem.Res(1) = res2.express
                            valItem.Res(2) = 0
                            valItem.Express = res1.express & " || " & res2.express
                            g_ValueList.Add(valItem)
                        End If
                    End If
                Next
            End If

            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
        Next
    End Sub
    Public Sub Calculate_SerialAndParallel()
        Dim resLen As Integer       'number of item in the library
        Dim res1 As RES_UNIT
        Dim res2 As RES_UNIT
        Dim res3 As RES_UNIT
        Dim nRESError As Double     'Error-rate calculate from nERRValue/g_DesiredValue (in percent)
        Dim nERRValue As Double     'sum or sub aboslute-value
        Dim nRESValue As Double     'value calculate
        Dim i, j, k As Integer
        Dim valItem As VAL_UNIT     'save resolve object 2 result

        'if the library is empty exit this procedure
        If g_ResistorList.Count < 1 Then
            Exit Sub
        End If

        resLen = g_ResistorList.Count       'get number of item in the library

        lblState.Text = "Calculate: Serial and Parallel ..."
        lblState.Refresh()

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = g_ResistorList.Count
        ProgressBar1.Value = 0

        For i = 0 To resLen - 1
            res1 = g_ResistorList.Item(i)

            If (res1.rValue <> 0) Then

                For j = i To resLen - 1
                    res2 = g_ResistorList.Item(j)

                    If (res2.rValue <> 0) Then

                        ' Each parallel pair (i <= j) is tried with every entry as R3, since R3
                        ' in series may come anywhere in the kit list. n entries give n*n(n+1)/2
                        ' triples, e.g. 505000 for 100 entries.
                        For k = 0 To resLen - 1
                            res3 = g_ResistorList.Item(k)

                            If (res3.rValue <> 0) Then

                                ' R1 and R2 in parallel first, then R3 in series: (10000 || 10000)
                                ' + 1000 = 6000.
                                nRESValue = res1.rValue * res2.rValue / (res1.rValue + res2.rValue)
                                nRESValue = nRESValue + res3.rValue
                                nERRValue = nRESValue - g_DesiredValue
                                nRESError = nERRValue / g_DesiredValue * 100
                                'Check if calculate result can satisfy
                                If (Math.Abs(nRESError) <= cstMaxErrorRate) Then
                                    valItem = New VAL_UNIT()
                                    valItem.ErrorRateAbs = Math.Abs(nRESError)
                                    valItem.ErrorRate = nRESError
                                    valItem.ErrorValue = nERRValue
                                    valItem.type = CAL_TYPE.TYPE_SERIALANDPARALLEL
                                    valItem.Value = nRESValue
                                    valItem.Res(0) = res1.express
                                    valItem.Res(1) = res2.express
                                    valItem.Res(2) = res3.express
                                    valItem.Express = "( " & res1.express & " || " & res2.express & " ) + " & res3.express
                                    g_ValueList.Add(valItem)
                                End If
                            End If
                        Next
                    End If
                Next
            End If

            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
        Next
    End Sub
    Private Sub SortListByErrorRate()
        Dim listLen As Integer
        Dim valItem1, valItem2 As VAL_UNIT
        Dim i, j As Integer

        If (g_ValueList.Count < 2) Then Exit Sub

        listLen = g_ValueList.Count     'get number of item in the list
        lblState.Text = "Calculate: Sort List ..."
        lblState.Refresh()

        ProgressBar1.Minimum = 0
        ' The outer loop runs Count - 1 times, which is why Maximum here is one less than the list
        ' size.
        ProgressBar1.Maximum = g_ValueList.Count - 1
        ProgressBar1.Value = 0

        ' Selection-style sort, in place and ascending by absolute rate, so +2% and -2% rank
        ' alike. It takes O(n²) compares, and equal rates can change their relative order.
        For i = 0 To listLen - 2            'line with listLen - 1 in sorting list is already considered greatest error-rate
            valItem1 = g_ValueList.Item(i)
            For j = i + 1 To listLen - 1 'compare with each item greater than current index
                valItem2 = g_ValueList.Item(j)
                If (valItem1.ErrorRateAbs > valItem2.ErrorRateAbs) Then     'if greater swap
                    g_ValueList.Item(i) = valItem2
                    g_ValueList.Item(j) = valItem1
                    ' After a swap the smaller item sits at i, so valItem1 is re-read to keep
                    ' comparing against the current minimum. Without it, later swaps would move
                    ' the wrong item.
                    valItem1 = g_ValueList.Item(i)
                End If
            Next
            ProgressBar1.Value += 1
            ProgressBar1.Refresh()
        Next
    End Sub
    Private Sub DisplayList()
        Dim result As VAL_UNIT
        Dim itm As ListViewItem

        ' Rows are added in g_ValueList order, and the selection handler maps row i back to
        ' g_ValueList item i, so the list view must never be sorted or filtered on its own.
        For Each result In g_ValueList
            itm = Me.lstResult.Items.Add(result.ErrorRate.ToString("F2") & "%")
            itm.SubItems.Add(result.ErrorValue.ToString("F2"))
            itm.SubItems.Add(result.Value.ToString("F2"))        'add other info(value, error-value) to listview
            itm.SubItems.Add(result.Express)
        Next
    End Sub
    'Start resolve button
    Private Sub btGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGo.Click
        ' The parsed value goes straight into g_DesiredValue, which every Calculate_ routine
        ' reads.
        If Me.TextToResistorValue(Me.tbDesiredValue.Text, g_DesiredValue) = False Then
            MsgBox("Input Invalid!")
            Exit Sub
        End If
        ' Results from every checked mode go into this one list and are sorted together
        ' afterwards, so it must be cleared first.
        g_ValueList.Clear()
        lstResult.Items.Clear()
        lblState.Text = ""
        '-------------------------------
        'if value resolve < user defined max error rate data be saved in VAL_UNIT(value, error rate ,expression)
        '-------------------------------
        If chkMode_Single.Checked = True Then       'Resolve kit lib with single resistor
            Calculate_Single()
        End If
        If chkMode_Serial.Checked = True Then      'Resolve kit lib with 2 resistor group by serial-connection
            Calculate_Serial()
        End If
        If chkMode_Parallel.Checked = True Then    'Resolve kit Lib with 2 resistor group by parallel-connection
            Calculate_Parallel()
        End If
        If chkMode_SerialParallel.Checked = True Then   'Resolve kit lib with group1(2 resistor in parallel-connection), elemment in group1 and Resisor3 group by serial-connection
            Calculate_SerialAndParallel()
        End If
        '-------------------------------
        'Display result to listview
        '-------------------------------
        'sort ERROR result, then display to listview
        SortListByErrorRate()
        DisplayList()
        'Select first item in the result list then detail-panel will display value
        If Me.lstResult.Items.Count > 0 Then
            ' Selecting row 0 raises SelectedIndexChanged, which fills the detail panel with the
            ' best match.
            Me.lstResult.SelectedIndices.Add(0)
        End If

        lblState.Text = "Calculate: Done."
    End Sub

    Private Sub lstResult_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstResult.SelectedIndexChanged
        Dim currSelectedItem As VAL_UNIT
        ' SelectedIndexChanged also fires when the selection is cleared, such as while moving to
        ' another row, so an empty selection leaves the panel as it was.
        If Me.lstResult.SelectedIndices.Count > 0 Then
            '-------------------------------------------
            'Display selected result in chart group
            '-------------------------------------------
            currSelectedItem = g_ValueList.Item(Me.lstResult.SelectedIndices.Item(0))
            Me.lblDetail_Value.Text = currSelectedItem.Value.ToString("F2")           'display Value
            Me.lblDetail_ErrorValue.Text = currSelectedItem.ErrorValue.ToString("F2") 'display Error value
            Me.lblDetail_ErrorRate.Text = currSelectedItem.ErrorRate.ToString("F2") & "%"

            ' All four charts share one location, so every chart and label is hidden before the
            ' one matching the type is shown.
            Me.picChart_1.Visible = False
            Me.picChart_2.Visible = False
            Me.picChart_3.Visible = False
            Me.picChart_4.Visible = False

            Me.lbl_R1_single.Visible = False
            Me.lbl_R1_Serial.Visible = False
            Me.lbl_R2_Serial.Visible = False
            Me.lbl_R1_Parallel.Visible = False
            Me.lbl_R2_Parallel.Visible = False
            Me.lbl_R1_SandP.Visible = False
            Me.lbl_R2_SandP.Visible = False
            Me.lbl_R3_SandP.Visible = False

            Select Case currSelectedItem.type
                Case CAL_TYPE.TYPE_SINGLE
                    Me.picChart_1.Visible = True
                    lbl_R1_single.Text = currSelectedItem.Res(0)
                    lbl_R1_single.Visible = True
                    ' BringToFront keeps the label above the chart image that covers the same
                    ' area.
                    lbl_R1_single.BringToFront()

                Case CAL_TYPE.TYPE_SERIAL
                    Me.picChart_2.Visible = True
                    lbl_R1_Serial.Text = currSelectedItem.Res(0)
                    lbl_R2_Serial.Text = currSelectedItem.Res(1)
                    lbl_R1_Serial.Visible = True
                    lbl_R2_Serial.Visible = True
                    lbl_R1_Serial.BringToFront()
                    lbl_R2_Serial.BringToFront()

                Case CAL_TYPE.TYPE_PARALLEL
                    Me.picChart_3.Visible = True
                    lbl_R1_Parallel.Text = currSelectedItem.Res(0)
                    lbl_R2_Parallel.Text = currSelectedItem.Res(1)
                    lbl_R1_Parallel.Visible = True
                    lbl_R2_Parallel.Visible = True
                    lbl_R1_Parallel.BringToFront()
                    lbl_R2_Parallel.BringToFront()

                Case CAL_TYPE.TYPE_SERIALANDPARALLEL
                    Me.picChart_4.Visible = True
                    lbl_R1_SandP.Text = currSelectedItem.Res(0)
                    lbl_R2_SandP.Text = currSelectedItem.Res(1)
                    lbl_R3_SandP.Text = currSelectedItem.Res(2)
                    lbl_R1_SandP.Visible = True
                    lbl_R2_SandP.Visible = True
                    lbl_R3_SandP.Visible = True
                    lbl_R1_SandP.BringToFront()
                    lbl_R2_SandP.BringToFront()
                    lbl_R3_SandP.BringToFront()
            End Select
        End If
    End Sub

    Private Sub PictureBox1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        System.Windows.Forms.Cursor.Current = Cursors.Hand
    End Sub

    Private Sub tbDesiredValue_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbDesiredValue.KeyDown
        If (e.KeyCode = System.Windows.Forms.Keys.Enter) Then
            btGo.PerformClick()
        End If
    End Sub
End Class
