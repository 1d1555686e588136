' The tests of one class run one at a time, as they share the one settings file.
Public Class Form1Tests
    Implements IDisposable

    ' The path string that Form1 uses; MONO_IOMAP=all maps it to /Cmag.ini.
    Private Const IniPath As String = "\Cmag.ini"

    ' The 44 controls in file order, each with a line as Save New Setup writes it.
    Private Shared ReadOnly Rows As String(,) = {
        {"txtSurvayName", "Survay name:  North Grid"},
        {"txtOperatorName", "Operator name:J. Smith"},
        {"txtLatitude", "Latitude:     45.5"},
        {"txtLongitude", "Longitude:    -73.6"},
        {"txtAltitude", "Altitude:     120"},
        {"tboxLine", "Line:         100"},
        {"tboxStation", "Station:      200"},
        {"tboxStationInc", "Stat. inc:    25"},
        {"tboxLineInc", "Line inc:     50"},
        {"ComboBoxLineDir", "Line Dir:     3"},
        {"ComboBoxStationDir", "Station Dir:  5"},
        {"CheckBoxAutoStationInc", "AutoStatinc:  True"},
        {"ComboBoxMode", "Mode:         2"},
        {"ComboBoxReadTime", "Rate:         1"},
        {"tboxCycleTime", "Cycle time:   10"},
        {"tboxField", "Field:        54000"},
        {"tboxBaseField", "Base Field:   53900"},
        {"ComboBoxBW", "BW:           4"},
        {"txtPitch", "Pitch:        7"},
        {"ComboBoxSensorSep", "Sensor Sep:   8"},
        {"RadioButton1", "Sensor 1:     False"},
        {"RadioButton2", "Sensor 2:     False"},
        {"RadioButton3", "Sensor 3:     True"},
        {"RadioButton4", "Sensor 4:     False"},
        {"CheckBoxMapNav", "Map nav:      True"},
        {"CheckBoxUsingGPS", "GPS:          False"},
        {"txtGPSOffset", "GPS Offset:   1.5"},
        {"ComboBoxGraphData", "Graph Data:   2"},
        {"ComboBoxScaleGraphic", "Graph Scl:    4"},
        {"SaveWPFileName", "WP File:      wp.txt"},
        {"SaveMapInfoFileName", "MapInfo:      map.mif"},
        {"MapFile", "MapFile:      map.bmp"},
        {"ComboBoxGPSCOO", "GPS Log:      1"},
        {"txtboxdX", "dX:           -8"},
        {"txtboxdY", "dY:           160"},
        {"txtboxdZ", "dZ:           176"},
        {"CheckBoxExtGPS", "Ext Sel:      True"},
        {"ComboBoxExtBaud", "Ext Baud:     1"},
        {"txtNavThreshold", "Nav thre.:    3"},
        {"ComboBoxColor", "Nav Col:      5"},
        {"CheckBoxTrace", "H1 trace:     False"},
        {"CheckBoxOffCourse", "Off Course:   True"},
        {"ComboBoxEllipsoid", "Ellipsoid:    24"},
        {"CBAutoDataBackup", "AutoDataBK:   True"}}

    ''' <summary>
    ''' Every Form1 a test creates is kept here so that Dispose can free it, since the tests never
    ''' close these forms themselves.
    ''' </summary>
    Private ReadOnly Forms As New List(Of Form)
    ''' <summary>
    ''' Runs on the form's message loop every 100 ms once ShowForm starts it, and keeps running
    ''' until Dispose, so it also catches dialogs raised later by a button click.
    ''' </summary>
    Private WithEvents DialogCloser As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Set only by DialogCloser_Tick; xUnit builds a new instance for each test, so it starts False
    ''' in every test.
    ''' </summary>
    Private DialogSeen As Boolean

    ''' <summary>
    ''' Deleting the file before each test means a test that writes no lines sees no settings file
    ''' at all.
    ''' </summary>
    Public Sub New()
        File.Delete(IniPath)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DialogCloser.Dispose()
        For Each f In Forms
            f.Dispose()
        Next
        ' Removes whatever the test or a Save click left behind, so the next test again starts
        ' without a file.
        File.Delete(IniPath)
    End Sub

    ' Closes the modal "INI FILE ERROR" dialog, which Form1_Load shows while Show waits.
    Private Sub DialogCloser_Tick(sender As Object, e As EventArgs) Handles DialogCloser.Tick
        ' Counts down because Close removes the form from OpenForms, which would shift the later
        ' indices of an upward loop.
        For i = Application.OpenForms.Count - 1 To 0 Step -1
            If Application.OpenForms(i).Text = "INI FILE ERROR" Then
                DialogSeen = True
                Application.OpenForms(i).Close()
            End If
        Next
    End Sub

    Private Shared Function Ctl(f As Form, name As String) As Control
        ' Searches nested containers too; a name that matches no control makes the (0) index
        ' throw.
        Return f.Controls.Find(name, True)(0)
    End Function

    ' A control's value as the settings file holds it.
    Private Shared Function Value(c As Control) As String
        ' Combo boxes are stored by index, so an unselected box reads as "-1".
        If TypeOf c Is ComboBox Then Return CType(c, ComboBox).SelectedIndex.ToString
        If TypeOf c Is CheckBox Then Return CType(c, CheckBox).Checked.ToString
        If TypeOf c Is RadioButton Then Return CType(c, RadioButton).Checked.ToString
        Return c.Text
    End Function

    Private Shared Function FileLines() As String()
        ' Rows.GetLength(0) is 44, so the array runs from 0 to 43 in file order.
        Dim lines(Rows.GetLength(0) - 1) As String
        For i = 0 To lines.Length - 1
            lines(i) = Rows(i, 1)
        Next
        Return lines
    End Function

    ' "name=value" for every row, read from the form, or from the rows' own lines.
    Private Shared Function Values(Optional f As Form = Nothing) As List(Of String)
        Dim result As New List(Of String)
        For i = 0 To Rows.GetLength(0) - 1
            ' Each label is padded to 14 characters, so Mid from position 15 is the value alone:
            ' "Mode:         2" gives "2" and the entry "ComboBoxMode=2".
            result.Add(Rows(i, 0) & "=" & If(f Is Nothing, Mid(Rows(i, 1), 15), Value(Ctl(f, Rows(i, 0)))))
        Next
        Return result
    End Function

    ' Designer defaults: a Form1 that was never shown, so Form1_Load has not run.
    Private Function Defaults() As List(Of String)
        ' Never shown, so only the designer's values are read; it is tracked for disposal like the
        ' shown forms.
        Dim f As New Form1()
        Forms.Add(f)
        Return Values(f)
    End Function

    Private Function ShowForm(Optional lines As String() = Nothing) As Form1
        ' With Nothing no file is written, and the constructor has already deleted any earlier
        ' one.
        If lines IsNot Nothing Then File.WriteAllLines(IniPath, lines)
        Dim f As New Form1()
        Forms.Add(f)
        ' Started before Show, because Show runs Form1_Load, and a modal dialog there would block
        ' without the timer ticking inside its loop to close it.
        DialogCloser.Start()
        f.Show()
        Return f
    End Function

    Private Function WithLine(label As String, value As String, Optional lines As String() = Nothing) As String()
        ' A passed array is changed in place and returned, so calls can be nested to change
        ' several lines of one array.
        lines = If(lines, FileLines())
        ' If no line starts with the label, FindIndex returns -1 and the next line throws.
        Dim i = Array.FindIndex(lines, Function(l) l.StartsWith(label))
        ' Keeps the 14-character padded label and puts the new value after it, the same layout
        ' that Mid(…, 15) reads back.
        lines(i) = Left(lines(i), 14) & value
        Return lines
    End Function

    ' --- Start ---

    <Fact>
    Public Sub MainOpensTheWindowAndLoadsTheSettings()
        File.WriteAllLines(IniPath, FileLines())
        Dim title As String = Nothing, survey As String = Nothing
        ' Form1.Main blocks while its window is open, so this timer fires inside that loop and
        ' reads the title and survey name before closing every open form, which lets Main return.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                ' Stopped first so the handler runs only once.
                closer.Stop()
                For i = Application.OpenForms.Count - 1 To 0 Step -1
                    Dim f = Application.OpenForms(i)
                    If TypeOf f Is Form1 Then
                        title = f.Text
                        survey = Ctl(f, "txtSurvayName").Text
                    End If
                    f.Close()
                Next
            End Sub
        closer.Start()
        ' Returns only after the timer has closed the forms.
        Form1.Main()
        closer.Dispose()
        Assert.Equal(" NAVMAG PC SETUP UTILITY (ver 1.4)", title)
        Assert.Equal("North Grid", survey)
    End Sub

    ' --- Load at start ---

    <Fact>
    Public Sub LoadReadsEveryFieldByPosition()
        Dim f = ShowForm(FileLines())
        Assert.False(DialogSeen)
        ' The expected values come from the rows' own lines, and the actual values are read back
        ' from the loaded controls.
        Assert.Equal(Values(), Values(f))
    End Sub

    <Fact>
    Public Sub LoadWithoutFileKeepsDesignerDefaultsSilently()
        Dim f = ShowForm()
        Assert.False(DialogSeen)
        Assert.Equal(Defaults(), Values(f))
    End Sub

    <Theory>
    <InlineData("abc")>
    <InlineData("3")>
    Public Sub BadComboIndexShowsDialogAndStopsLoading(mode As String)
        ' The test expects both a non-number and the index 3 to be rejected for Mode.
        Dim f = ShowForm(WithLine("Mode:", mode))
        Assert.True(DialogSeen)
        ' Lines 1-12 come before Mode and keep the file's values; the rest keep designer defaults.
        Dim expected = Values().GetRange(0, 12)
        ' Mode is row 12 when counting from 0, so GetRange(12, 44 - 12) takes the 32 rows that
        ' follow the failed line.
        expected.AddRange(Defaults().GetRange(12, Rows.GetLength(0) - 12))
        Assert.Equal(expected, Values(f))
    End Sub

    <Fact>
    Public Sub OnlyFalseClearsAndOnlyTrueSets()
        Dim lines = FileLines()
        ' Lowercase words are expected not to match, so these four boxes stay checked, and the six
        ' controls below are not set by "true".
        For Each label In {"AutoStatinc:", "Map nav:", "GPS:", "AutoDataBK:"}
            WithLine(label, "false", lines)
        Next
        For Each label In {"Sensor 1:", "Sensor 2:", "Sensor 3:", "Sensor 4:", "H1 trace:", "Off Course:"}
            WithLine(label, "true", lines)
        Next
        Dim f = ShowForm(lines)
        For Each name In {"CheckBoxAutoStationInc", "CheckBoxMapNav", "CheckBoxUsingGPS", "CBAutoDataBackup"}
            Assert.True(CType(Ctl(f, name), CheckBox).Checked, name)
        Next
        For Each name In {"RadioButton1", "RadioButton2", "RadioButton3", "RadioButton4", "CheckBoxTrace", "CheckBoxOffCourse"}
            Assert.False(Value(Ctl(f, name)) = "True", name)
        Next
    End Sub

    <Fact>
    Public Sub LastSensorMarkedTrueWins()
        ' The nested calls run from the inside out: Sensor 3 becomes False, then Sensor 1 and
        ' Sensor 4 become True, so two lines ask for a checked sensor.
        Dim f = ShowForm(WithLine("Sensor 4:", "True", WithLine("Sensor 1:", "True", WithLine("Sensor 3:", "False"))))
        ' Where is lazy; Assert.Equal enumerates it and compares the result with the expected
        ' sequence.
        Dim checkedNames = {"RadioButton1", "RadioButton2", "RadioButton3", "RadioButton4"}.Where(Function(n) CType(Ctl(f, n), RadioButton).Checked)
        Assert.Equal({"RadioButton4"}, checkedNames)
    End Sub

    ' --- Ext. GPS ---

    <Fact>
    Public Sub BaudLineIgnoredWhenExtSelIsFalse()
        ' With Ext Sel False, the bad baud value "x" must raise no dialog.
        Dim f = ShowForm(WithLine("Ext Baud:", "x", WithLine("Ext Sel:", "False")))
        Assert.False(DialogSeen)
        Dim baud = CType(Ctl(f, "ComboBoxExtBaud"), ComboBox)
        Assert.False(baud.Enabled)
        Assert.Equal(-1, baud.SelectedIndex)
        ' The lines after it still load in place.
        Assert.Equal(Values().GetRange(38, 6), Values(f).GetRange(38, 6))
    End Sub

    <Fact>
    Public Sub ExtBaudEnabledOnlyWhileExtGpsChecked()
        ' Without a file, the designer defaults apply, in which Ext GPS is unchecked.
        Dim f = ShowForm()
        Dim ext = CType(Ctl(f, "CheckBoxExtGPS"), CheckBox)
        Dim baud = Ctl(f, "ComboBoxExtBaud")
        Assert.False(baud.Enabled)
        ext.Checked = True
        Assert.True(baud.Enabled)
        ext.Checked = False
        Assert.False(baud.Enabled)
    End Sub

    ' --- Save New Setup ---

    <Fact>
    Public Sub SaveWritesEveryFieldInLoadOrder()
        Dim f = ShowForm()
        For i = 0 To Rows.GetLength(0) - 1
            Dim c = Ctl(f, Rows(i, 0)), v = Mid(Rows(i, 1), 15)
            If TypeOf c Is ComboBox Then
                ' CInt and CBool turn the row text back into the control's own value type, so
                ' Value later reads the same text.
                CType(c, ComboBox).SelectedIndex = CInt(v)
            ElseIf TypeOf c Is CheckBox Then
                CType(c, CheckBox).Checked = CBool(v)
            ElseIf TypeOf c Is RadioButton Then
                CType(c, RadioButton).Checked = CBool(v)
            Else
                c.Text = v
            End If
        Next
        ' The click runs the Save handler synchronously, so the file exists before the comparison.
        CType(Ctl(f, "btnSaveNewSetup"), Button).PerformClick()
        ' The lines must match exactly, padding included, so Save must use the same 14-character
        ' label layout.
        Assert.Equal(FileLines(), File.ReadAllLines(IniPath))
    End Sub

    <Fact>
    Public Sub SaveThatCannotWriteShowsDialogAndKeepsRunning()
        Dim f = ShowForm()
        ' A folder at the file's path denies the write, as a drive root without write rights does.
        Directory.CreateDirectory(IniPath)
        ' Finally removes the folder even if the click throws, so the folder does not get in the
        ' way of later tests or of Dispose.
        Try
            CType(Ctl(f, "btnSaveNewSetup"), Button).PerformClick()
        Finally
            Directory.Delete(IniPath)
        End Try
        ' A dialog shown during the click runs its own loop, in which DialogCloser closed it and
        ' recorded that it was seen.
        Assert.True(DialogSeen)
    End Sub
End Class
