' Saves the survey and instrument setup shown on this form to a fixed-format text file, and reads
' it back when the form loads, with Main starting the program on this form. Each saved line is a
' label padded to 14 characters followed by the value, so the loader takes everything from
' character 15 onward and never reads the labels. Values are matched purely by line order, so the
' save and load routines must list the controls in the same order. Combo boxes are stored as their
' selected index, and check boxes and radio buttons as the text "True" or "False".
Option Strict Off
Option Explicit On 

Imports System.IO

Partial Public Class Form1

    ''' <summary>
    ''' Windows Forms needs the single-threaded apartment on the UI thread, and Application.Run
    ''' keeps the message loop going until this form closes.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub btnSaveNewSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveNewSetup.Click

        Try
            ' The path is the root of the current drive, and the same path is used by Form1_Load.
            ' StreamWriter replaces any existing file, so every save rewrites the whole setup.
            Using srFileWrite As New System.IO.StreamWriter("\Cmag.ini")

                ' The label text plus its padding is exactly 14 characters. For example, "Line:"
                ' followed by nine spaces puts a value of 5 at character 15, which is where
                ' Mid(line, 15) in Form1_Load starts reading.
                srFileWrite.WriteLine("Survay name:  {0}", txtSurvayName.Text)
                srFileWrite.WriteLine("Operator name:{0}", txtOperatorName.Text)
                srFileWrite.WriteLine("Latitude:     {0}", txtLatitude.Text)
                srFileWrite.WriteLine("Longitude:    {0}", txtLongitude.Text)
                srFileWrite.WriteLine("Altitude:     {0}", txtAltitude.Text)
                srFileWrite.WriteLine("Line:         {0}", tboxLine.Text)
                srFileWrite.WriteLine("Station:      {0}", tboxStation.Text)
                srFileWrite.WriteLine("Stat. inc:    {0}", tboxStationInc.Text)
                srFileWrite.WriteLine("Line inc:     {0}", tboxLineInc.Text)
                ' Combo boxes are saved as their SelectedIndex, so -1 is saved when nothing is
                ' selected. Reordering a combo's items changes what a saved index means.
                srFileWrite.WriteLine("Line Dir:     {0}", ComboBoxLineDir.SelectedIndex.ToString)
                srFileWrite.WriteLine("Station Dir:  {0}", ComboBoxStationDir.SelectedIndex.ToString)

                ' Passing the Boolean without ToString still writes "True" or "False", because the
                ' format call converts it the same way.
                srFileWrite.WriteLine("AutoStatinc:  {0}", CheckBoxAutoStationInc.Checked)
                srFileWrite.WriteLine("Mode:         {0}", ComboBoxMode.SelectedIndex.ToString)
                srFileWrite.WriteLine("Rate:         {0}", ComboBoxReadTime.SelectedIndex.ToString)
                srFileWrite.WriteLine("Cycle time:   {0}", tboxCycleTime.Text)
                srFileWrite.WriteLine("Field:        {0}", tboxField.Text)
                srFileWrite.WriteLine("Base Field:   {0}", tboxBaseField.Text)
                srFileWrite.WriteLine("BW:           {0}", ComboBoxBW.SelectedIndex.ToString)
                srFileWrite.WriteLine("Pitch:        {0}", txtPitch.Text)
                srFileWrite.WriteLine("Sensor Sep:   {0}", ComboBoxSensorSep.SelectedIndex.ToString)
                ' All four radio button states are written separately, and the loader restores
                ' each one from its own line.
                srFileWrite.WriteLine("Sensor 1:     {0}", RadioButton1.Checked.ToString)
                srFileWrite.WriteLine("Sensor 2:     {0}", RadioButton2.Checked.ToString)
                srFileWrite.WriteLine("Sensor 3:     {0}", RadioButton3.Checked.ToString)
                srFileWrite.WriteLine("Sensor 4:     {0}", RadioButton4.Checked.ToString)
                srFileWrite.WriteLine("Map nav:      {0}", CheckBoxMapNav.Checked.ToString)
                srFileWrite.WriteLine("GPS:          {0}", CheckBoxUsingGPS.Checked.ToString)

                srFileWrite.WriteLine("GPS Offset:   {0}", txtGPSOffset.Text)
                srFileWrite.WriteLine("Graph Data:   {0}", ComboBoxGraphData.SelectedIndex.ToString)
                srFileWrite.WriteLine("Graph Scl:    {0}", ComboBoxScaleGraphic.SelectedIndex.ToString)

                srFileWrite.WriteLine("WP File:      {0}", SaveWPFileName.Text)
                srFileWrite.WriteLine("MapInfo:      {0}", SaveMapInfoFileName.Text)
                srFileWrite.WriteLine("MapFile:      {0}", MapFile.Text)
                srFileWrite.WriteLine("GPS Log:      {0}", ComboBoxGPSCOO.SelectedIndex.ToString)

                srFileWrite.WriteLine("dX:           {0}", txtboxdX.Text)
                srFileWrite.WriteLine("dY:           {0}", txtboxdY.Text)
                srFileWrite.WriteLine("dZ:           {0}", txtboxdZ.Text)

                ' The external GPS flag is written before its baud index, and the loader relies on
                ' that order to decide whether to apply the index.
                srFileWrite.WriteLine("Ext Sel:      {0}", CheckBoxExtGPS.Checked.ToString)
                srFileWrite.WriteLine("Ext Baud:     {0}", ComboBoxExtBaud.SelectedIndex.ToString)

                srFileWrite.WriteLine("Nav thre.:    {0}", txtNavThreshold.Text)
                srFileWrite.WriteLine("Nav Col:      {0}", ComboBoxColor.SelectedIndex.ToString)
                srFileWrite.WriteLine("H1 trace:     {0}", CheckBoxTrace.Checked.ToString)
                srFileWrite.WriteLine("Off Course:   {0}", CheckBoxOffCourse.Checked.ToString)

                srFileWrite.WriteLine("Ellipsoid:    {0}", ComboBoxEllipsoid.SelectedIndex.ToString)
                srFileWrite.WriteLine("AutoDataBK:   {0}", CBAutoDataBackup.Checked.ToString)
            End Using
        Catch ex As Exception
            ' Without write rights, or when a write fails part way, nothing more is saved; the
            ' writer is already closed by End Using, so the file is not left locked.
            MessageBox.Show("Setup not saved: " & ex.Message, "INI FILE ERROR", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
        End Try

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With no saved file, the form keeps the default values set in the designer.
        If Not File.Exists("\Cmag.ini") Then
            Exit Sub
        End If

        Dim sr = New StreamReader("\Cmag.ini")
        Dim strTemp As String

        Try
            ' Mid(line, 15) drops the 14-character label. Every ReadLine moves the reader one line
            ' forward, so adding, removing or reordering a line here without the same change in
            ' btnSaveNewSetup_Click shifts every value after it.
            txtSurvayName.Text = Mid(sr.ReadLine, 15)
            txtOperatorName.Text = Mid(sr.ReadLine, 15)
            txtLatitude.Text = Mid(sr.ReadLine, 15)
            txtLongitude.Text = Mid(sr.ReadLine, 15)
            txtAltitude.Text = Mid(sr.ReadLine, 15)
            tboxLine.Text = Mid(sr.ReadLine, 15)
            tboxStation.Text = Mid(sr.ReadLine, 15)
            tboxStationInc.Text = Mid(sr.ReadLine, 15)
            tboxLineInc.Text = Mid(sr.ReadLine, 15)
            ' Convert.ToInt32 throws on text that is not a number, and SelectedIndex throws for an
            ' index outside the list. Either error jumps to the Catch block and skips the rest of
            ' the file.
            ComboBoxLineDir.SelectedIndex = Convert.ToInt32(Mid(sr.ReadLine, 15))
            ComboBoxStationDir.SelectedIndex = Convert.ToInt32(Mid(sr.ReadLine, 15))
            strTemp = Mid(sr.ReadLine, 15)

            ' This box defaults to checked and is cleared only by the exact, case-sensitive text
            ' "False". Any other text, including an empty value, leaves it checked.
            CheckBoxAutoStationInc.Checked = True
            If String.Compare(strTemp, "False") = 0 Then
                CheckBoxAutoStationInc.Checked = False
            End If

            ComboBoxMode.SelectedIndex = Convert.ToInt32(Mid(sr.ReadLine, 15))
            ComboBoxReadTime.SelectedIndex = Convert.ToInt32(Mid(sr.ReadLine, 15))
            tboxCycleTime.Text = Mid(sr.ReadLine, 15)
            tboxField.Text = Mid(sr.ReadLine, 15)
            tboxBaseField.Text = Mid(sr.ReadLine, 15)
            ComboBoxBW.SelectedIndex = Convert.ToInt32(Mid(sr.ReadLine, 15))

            txtPitch.Text = Mid(sr.ReadLine, 15)
            ComboBoxSensorSep.SelectedIndex = Convert.ToInt32(Mid(sr.ReadLine, 15))

            strTemp = Mid(sr.ReadLine, 15)
            ' Radio buttons take the opposite default from the check box above: each is cleared
            ' first and set only by the exact text "True".
            RadioButton1.Checked = False
            If String.Compare(strTemp, "True") = 0 Then
                RadioButton1.Checked = True
            End If

            strTemp = Mid(sr.ReadLine, 15)
            RadioButton2.Checked = False
            If String.Compare(strTemp, "True") = 0 Then
                RadioButton2.Checked = True
            End If

            strTemp = Mid(sr.ReadLine, 15)
            RadioButton3.Checked = False
            If String.Compare(strTemp, "True") = 0 Then
                RadioButton3.Checked = True
            End If

            strTemp = Mid(sr.ReadLine, 15)
            RadioButton4.Checked = False
            If String.Compare(strTemp, "True") = 0 Then
                RadioButton4.Checked = True
            End If

            strTemp = Mid(sr.ReadLine, 15)
            ' Like the auto station increment flag, map navigation and GPS use stay on unless the
            ' saved text is exactly "False".
            CheckBoxMapNav.Checked = True
            If String.Compare(strTemp, "False") = 0 Then
                CheckBoxMapNav.Checked = False
            End If

            strTemp = Mid(sr.ReadLine, 15)
            CheckBoxUsingGPS.Checked = True
            If String.Compare(strTemp, "False") = 0 Then
                CheckBoxUsingGPS.Checked = False
            End If

            txtGPSOffset.Text = Mid(sr.ReadLine, 15)
            ComboBoxGraphData.SelectedIndex = Convert.ToInt32(Mid(sr.ReadLine, 15))
            ComboBoxScaleGraphic.SelectedIndex = Convert.ToInt32(Mid(sr.ReadLine, 15))

            SaveWPFileName.Text = Mid(sr.ReadLine, 15)
            SaveMapInfoFileName.Text = Mid(sr.ReadLine, 15)
            MapFile.Text = Mid(sr.ReadLine, 15)
            ComboBoxGPSCOO.SelectedIndex = Convert.ToInt32(Mid(sr.ReadLine, 15))


            txtboxdX.Text = Mid(sr.ReadLine, 15)
            txtboxdY.Text = Mid(sr.ReadLine, 15)
            txtboxdZ.Text = Mid(sr.ReadLine, 15)

            strTemp = Mid(sr.ReadLine, 15)
            ' Unlike the other check boxes loaded above, this flag starts cleared and is set only
            ' by the exact text "True".
            CheckBoxExtGPS.Checked = False
            If String.Compare(strTemp, "True") = 0 Then
                CheckBoxExtGPS.Checked = True
                ' The baud combo is enabled here directly as well as through
                ' CheckBoxExtGPS_CheckedChanged, so the line below sees it enabled even if setting
                ' Checked raised no change event.
                ComboBoxExtBaud.Enabled = True
            End If

            strTemp = Mid(sr.ReadLine, 15)
            ' The saved baud index is applied only when the combo is enabled. Otherwise the line
            ' is read and discarded, which keeps the following lines aligned.
            If ComboBoxExtBaud.Enabled Then
                ComboBoxExtBaud.SelectedIndex = Convert.ToInt32(strTemp)
            End If

            txtNavThreshold.Text = Mid(sr.ReadLine, 15)
            ComboBoxColor.SelectedIndex = Convert.ToInt32(Mid(sr.ReadLine, 15))

            strTemp = Mid(sr.ReadLine, 15)
            CheckBoxTrace.Checked = False
            If String.Compare(strTemp, "True") = 0 Then
                CheckBoxTrace.Checked = True
            End If

            strTemp = Mid(sr.ReadLine, 15)
            CheckBoxOffCourse.Checked = False
            If String.Compare(strTemp, "True") = 0 Then
                CheckBoxOffCourse.Checked = True
            End If

            strTemp = Mid(sr.ReadLine, 15)
            ' A saved -1 here leaves the ellipsoid unselected, while any other number must be a
            ' valid index in the list.
            ComboBoxEllipsoid.SelectedIndex = Convert.ToInt32(strTemp)

            strTemp = Mid(sr.ReadLine, 15)
            ' Automatic data backup also stays on unless the saved text is exactly "False".
            CBAutoDataBackup.Checked = True
            If String.Compare(strTemp, "False") = 0 Then
                CBAutoDataBackup.Checked = False
            End If

        Catch ex As Exception
            ' Once an exception is raised, the remaining lines are not read. Controls loaded
            ' before the error keep their file values, and the rest keep their designer defaults.
            If MessageBox.Show("Parameter Load ERROR, Please check your Setup or OK to load default settings", "INI FILE ERROR", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1) = DialogResult.OK Then
            End If
        End Try

        ' The reader is closed after the Try block, so the file is released whether or not loading
        ' stopped early.
        sr.Close()

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Keeps the baud combo usable only while the external GPS box is checked. Form1_Load depends
    ''' on this state when it decides whether to apply the saved baud index.
    ''' </summary>
    Private Sub CheckBoxExtGPS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxExtGPS.CheckedChanged
        If CheckBoxExtGPS.CheckState = CheckState.Checked Then
            ComboBoxExtBaud.Enabled = True
        Else
            ComboBoxExtBaud.Enabled = False
        End If
    End Sub
End Class
