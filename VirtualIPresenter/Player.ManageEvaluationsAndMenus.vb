Imports System.IO
Imports System.Xml.XPath
Imports System.Security.Cryptography
Imports System.EventArgs
Imports System.Object
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.Web
Imports Microsoft.Office.Interop
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Collections
Imports Microsoft.VisualBasic
Imports WaveLib.AudioMixer 'http://www.codeproject.com/csharp/audiomixerlib.asp
Imports System.IO.Stream

Partial Public Class Player
    Inherits System.Windows.Forms.Form

#Region " Evaluation "

    ''' <summary>
    ''' Groups the marks by name into a Hashtable from id to a list of per-aspect mark lists, then
    ''' writes one summary row per name starting at grid row 2. The grid must already hold at least
    ''' two rows, because Rows.Add appends only ht.Count rows. Example: ids {A, B, A}, marks {3,4},
    ''' {5,2}, {1,4}. A gets aspect 0 = [3,1] and aspect 1 = [4,4]. Its row shows count 2, then 2,
    ''' 1, 3, 1 and 4, 4, 4, 0.
    ''' </summary>
    Private Sub buildSummaryForID()
        Dim ht As New Hashtable    'Stores all the summary information for the name key and the mark array value

        'Process each name in the id array
        For i As Integer = 0 To ids.Length - 1
            Dim tempMarks As ArrayList
            'Must check to see if that name has already been investigated
            If ht.ContainsKey(ids(i)) Then
                ' The stored per-aspect lists are extended in place through this reference.
                tempMarks = ht(ids(i))
                'Already have it so just add to array list
                For j = 0 To aspects.Length - 1
                    CType(tempMarks(j), ArrayList).Add(CType(marks(i), ArrayList)(j))
                Next
                ht.Remove(ids(i))
                ht.Add(ids(i), tempMarks)
            Else
                'Add marks to array_list
                Dim markList As New ArrayList
                ' First time this name is seen: one single-element list per aspect, so later rows
                ' can append to index j.
                For j = 0 To aspects.Length - 1
                    Dim store As New ArrayList
                    store.Add(CType(marks(i), ArrayList)(j))
                    markList.Add(store)
                Next

                ht.Add(ids(i), markList)
            End If
        Next
        ' Appends ht.Count rows at once. Rows are then filled from index 2 in Hashtable key order,
        ' which is not the order the names appear in ids.
        ViewEval_EvalSummary.Rows.Add(ht.Count)
        Dim myKey As System.Collections.IEnumerator
        myKey = ht.Keys.GetEnumerator
        For i As Integer = 0 To ht.Count - 1
            myKey.MoveNext()

            'marks per key
            ViewEval_EvalSummary.Rows(i + 2).Cells(0).Value = myKey.Current
            Dim tempList As ArrayList = CType(ht(myKey.Current), ArrayList)
            ' The count comes from aspect 0 only. Every aspect list for a name grows by one per
            ' row, so all of them have the same length.
            ViewEval_EvalSummary.Rows(i + 2).Cells(1).Value = CType(tempList(0), ArrayList).Count
            ' Column of the current aspect's average. For aspect 1 this is 6, and the minimum,
            ' maximum and deviation go to 7, 8 and 9.
            Dim col As Integer = 2
            For j = 0 To aspects.Length - 1
                Dim storeList As ArrayList = CType(tempList(j), ArrayList)
                Dim avg As Double = Average(storeList.ToArray)
                ViewEval_EvalSummary.Rows(i + 2).Cells(col).Value = avg
                ViewEval_EvalSummary.Rows(i + 2).Cells(col + 1).Value = Min(storeList.ToArray)
                ViewEval_EvalSummary.Rows(i + 2).Cells(col + 2).Value = Max(storeList.ToArray)
                ViewEval_EvalSummary.Rows(i + 2).Cells(col + 3).Value = StandardDeviation(storeList.ToArray, avg)

                col += 4
            Next
        Next
    End Sub
    ''' <summary>
    ''' Pools every row's marks into one list per aspect and writes a single "All" row at grid row
    ''' 2, using the same four-column layout as buildSummaryForID. The grid must already hold at
    ''' least two rows. Example: marks {3,4} and {1,4} give aspect 0 = [3,1] (average 2, min 1, max
    ''' 3, deviation 1) and aspect 1 = [4,4] (4, 4, 4, 0).
    ''' </summary>
    Private Sub buildSummaryForAll()
        Dim ArrList As New ArrayList

        For i As Integer = 0 To all.Length - 1
            ' After the first row the per-aspect lists exist, so later rows only append.
            If ArrList.Count > 0 Then
                For j = 0 To aspects.Length - 1
                    CType(ArrList(j), ArrayList).Add(CType(marks(i), ArrayList)(j))
                Next
            Else
                For j As Integer = 0 To aspects.Length - 1
                    Dim store As New ArrayList
                    store.Add(CType(marks(i), ArrayList)(j))
                    ArrList.Add(store)
                Next
            End If
        Next

        ViewEval_EvalSummary.Rows.Add(1)
        ViewEval_EvalSummary.Rows(2).Cells(0).Value = "All"
        ' Needs at least one row in all. Otherwise ArrList stays empty and indexing it throws.
        ViewEval_EvalSummary.Rows(2).Cells(1).Value = ArrList(0).Count

        Dim col As Integer = 2
        For j As Integer = 0 To aspects.Length - 1
            Dim arr() = CType(ArrList(j), ArrayList).ToArray
            Dim avg As Double = Average(arr)
            ViewEval_EvalSummary.Rows(2).Cells(col).Value = avg
            ViewEval_EvalSummary.Rows(2).Cells(col + 1).Value = Min(arr)
            ViewEval_EvalSummary.Rows(2).Cells(col + 2).Value = Max(arr)
            ViewEval_EvalSummary.Rows(2).Cells(col + 3).Value = StandardDeviation(arr, avg)

            col += 4
        Next

    End Sub
    ''' <summary>
    ''' Smallest element converted to Integer. -1 means "no value yet", so an empty input returns
    ''' -1, and the first non-negative value seeds the minimum. With On Error Resume Next, an
    ''' element that fails conversion does not throw; execution continues at the next statement.
    ''' Example: {3, 1, 4} seeds 3, then 1 &lt; 3 gives 1.
    ''' </summary>
    Public Function Min(ByVal ParamArray avValues() As Object) As Integer
        Dim intCurrentMin As Integer
        Dim iValue As Integer

        intCurrentMin = -1
        On Error Resume Next

        For Each iValue In avValues
            If intCurrentMin < 0 Then
                intCurrentMin = iValue
            End If
            If iValue < intCurrentMin Then
                intCurrentMin = iValue
            End If
        Next iValue

        Return intCurrentMin
    End Function
    ' Maximum value.
    Public Function Max(ByVal ParamArray avValues() As Object) As Integer
        ' Same sentinel scheme as Min: -1 until the first value arrives, and an empty input
        ' returns -1. Example: {3, 1, 4} seeds 3, skips 1 and ends at 4.
        Dim intCurrentMax As Integer
        Dim iValue As Integer

        intCurrentMax = -1
        On Error Resume Next

        For Each iValue In avValues
            If intCurrentMax < 0 Then
                intCurrentMax = iValue
            End If
            If iValue > intCurrentMax Then
                intCurrentMax = iValue
            End If
        Next iValue

        Return intCurrentMax
    End Function

    ' Average value.
    Private Function SafeDivide(ByVal dbl1 As Double, ByVal dbl2 As Double) As Double
        ' A zero on either side returns 0. This lets Average and StandardDeviation return 0 for an
        ' empty array instead of the NaN that 0/0 would give.
        If dbl1 = 0 Or dbl2 = 0 Then
            Return 0
        Else
            Return dbl1 / dbl2
        End If
    End Function
    ''' <summary>
    ''' Adds the boxed elements as Double and divides by the count through SafeDivide. An empty
    ''' array returns 0. Example: {3, 1} gives 4 / 2 = 2.
    ''' </summary>
    Private Function Average(ByVal dblData() As Object) As Double
        Dim iIndex As Integer
        Dim dblTotal As Double

        dblTotal = 0.0#

        For iIndex = 0 To dblData.Length - 1
            dblTotal += dblData(iIndex)
        Next iIndex

        Return SafeDivide(dblTotal, (dblData.Length))
    End Function
    ' Standard deviation.
    ' Note that I pass the array as well as the
    ' already calculated average.
    Public Function StandardDeviation( _
      ByVal dblData() As Object, _
      ByVal dblDataAverage As Double) As Double
        ' Population standard deviation: it divides by n, not n - 1, and is rounded to two
        ' decimals. The average is passed in so it is not computed twice. Example: {1, 2, 4} with
        ' average 2.333 gives squared differences 1.778 + 0.111 + 2.778 = 4.667. Then 4.667 / 3 =
        ' 1.556, whose square root 1.247 is returned as 1.25.
        Dim iIndex As Integer
        Dim dblSumOfDiffs As Double
        Dim dbl As Double

        dblSumOfDiffs = 0.0#

        ' An empty array returns 0 before any division.
        If dblData.Length = 0 Then Return 0

        For iIndex = 0 To dblData.Length - 1
            dblSumOfDiffs = dblSumOfDiffs + _
               CDbl(dblData(iIndex) - dblDataAverage) ^ 2
        Next iIndex

        dbl = Math.Sqrt(SafeDivide(dblSumOfDiffs, (dblData.Length)))
        ' Keeps two decimals. Math.Round by default rounds an exact .5 to the nearest even number.
        Return (Math.Round(dbl * 100) / 100)
    End Function

#Region "Import"

    ''' <summary>
    ''' Merges an .evl file into headingList and dataList. Sections start with a heading line that
    ''' begins with a space, are followed by data lines, and the file ends with a line reading
    ''' "end". Data under a heading already seen is appended to that heading's list. A new heading
    ''' gets its own list and an entry in ViewEval_SelectTypesCombo. Lines before the first
    ''' heading are skipped.
    ''' </summary>
    Private Sub ViewEval_AppendBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewEval_AppendBtn.Click
        Dim line As String = ""
        OpenFile.Filter = "Evaluation File (*.evl)|*.evl"
        OpenFile.FileName = ""

        If OpenFile.ShowDialog = Windows.Forms.DialogResult.OK And OpenFile.FileName <> "" Then
            Try
                'Returns the full path
                openEvalName = OpenFile.FileName

                'Open the file
                fileReader = My.Computer.FileSystem.OpenTextFileReader(openEvalName)

                ' A lone CR, LF or CRLF all end a line for ReadLine, so files written by the Save
                ' handler with vbCr separators read back line by line. If "end" is missing,
                ' ReadLine returns Nothing at end of file, and the next string call on it throws
                ' into the Catch.
                line = fileReader.ReadLine()
                While Not line = "end"
                    If line.StartsWith(" ") Then
                        'check if heading exists
                        Dim headingExists As Boolean = False
                        ' Shadows the field i. After the loop it is the matching heading's index,
                        ' or headingList.Count when there is no match.
                        Dim i As Integer
                        For i = 0 To headingList.Count - 1
                            If headingList(i) = line Then
                                headingExists = True
                                Exit For
                            End If
                        Next

                        ' ArrayList is a reference type. For a new heading, this list is stored in
                        ' dataList before it is filled, so the Adds below land in dataList.
                        Dim data As New ArrayList

                        If headingExists = True Then
                            data = CType(dataList(i), ArrayList)
                        Else
                            headingList.Add(line)
                            dataList.Add(data)
                            ' The combo shows the heading without its first nine characters. A
                            ' heading shorter than nine characters throws into the Catch.
                            ViewEval_SelectTypesCombo.Items.Add(line.Substring(9))

                        End If

                        line = fileReader.ReadLine()
                        ' Collects data lines until "end" or the next heading. The outer loop then
                        ' resumes on that same line; it reads a line itself only past a line that is
                        ' not a heading.
                        While line <> "end" And Not line.StartsWith(" ")
                            data.Add(line)
                            line = fileReader.ReadLine()
                        End While
                    Else
                        line = fileReader.ReadLine()
                    End If
                End While


                fileReader.Close()

                'Hack - showing data
                ViewEval_SelectTypesCombo.SelectedIndex = -1
                ' Going through -1 makes SelectedIndex really change even when index 0 was already
                ' selected, so SelectedIndexChanged fires for the new data.
                ViewEval_SelectTypesCombo.SelectedIndex = 0
            Catch ex As Exception
                If Not fileReader Is Nothing Then fileReader.Close()
                MessageBox.Show(ex.Message, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End If
    End Sub
#End Region 'Import

#Region "Save"
    ''' <summary>
    ''' Copies the grid back into dataList at previousSelectedIndex, one line per row with cells
    ''' joined by ";". It then writes every heading and its data lines, each followed by vbCr, and
    ''' closes with "end", the layout ViewEval_AppendBtn_Click reads.
    ''' </summary>
    Private Sub ViewEval_SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewEval_SaveBtn.Click
        SaveFileDialog1.Filter = "evl File (*.evl)|*.evl"
        SaveFileDialog1.FileName = ""

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK And SaveFileDialog1.FileName <> "" Then
            Try
                Dim nFileNum As Integer
                Dim l As Integer = 0
                Dim k As Integer = 0
                For l = 0 To ViewEval_EvalView.Rows.Count - 1
                    Dim line As String = ""
                    For k = 0 To ViewEval_EvalView.Columns.Count - 1
                        ' An empty cell has a Nothing Value, so ToString throws here and the Catch
                        ' shows the message.
                        Dim txt As String = ViewEval_EvalView.Item(k, l).Value.ToString

                        ' ";" separates fields in the saved line, so it cannot stay inside a cell.
                        If txt.IndexOf(";") > -1 Then txt = txt.Replace(";", " ")

                        ' Mark columns are the even indices from 4 on. The parsed mark is clamped
                        ' to 0..5 and written back to the grid cell. Example: 7 becomes 5 and -2
                        ' becomes 0.
                        If k >= 4 And k Mod 2 = 0 Then
                            'mark missing
                            Dim mark As Integer
                            If Integer.TryParse(txt, mark) Then
                                If mark < 0 Then
                                    mark = 0
                                ElseIf mark > 5 Then
                                    mark = 5
                                End If

                                ViewEval_EvalView.Item(k, l).Value = mark
                            Else
                                'mark not a number, issue warning to user
                                MessageBox.Show("The value " + txt + " is not a number. Please change it and try again.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                                ' Leaves before the file is opened, so nothing is written.
                                ' dataList rows already processed keep their new text.
                                Return
                            End If
                        End If

                        line += txt + ";"
                    Next

                    'update array
                    dataList(previousSelectedIndex)(l) = line.Substring(0, line.Length - 1)
                Next
                ' OpenMode.Output creates the file or empties an existing one. Print adds no line
                ' break, so vbCr is printed after each line.
                nFileNum = FreeFile()
                FileOpen(nFileNum, SaveFileDialog1.FileName, OpenMode.Output)
                For l = 0 To headingList.Count - 1
                    Print(nFileNum, headingList(l))
                    Print(nFileNum, vbCr)
                    For k = 0 To CType(dataList(l), ArrayList).Count - 1
                        Print(nFileNum, dataList(l)(k))
                        Print(nFileNum, vbCr)
                    Next
                Next

                ' The reader stops only at this line.
                Print(nFileNum, "end")
                ' With no arguments, FileClose closes every file opened through FileOpen.
                FileClose()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
#End Region ' Save

#Region "Export"
    ''' <summary>
    ''' Writes the grid as CSV. The first line holds the column headers and each following line one
    ''' row, every field followed by a comma and every line ended with vbCr. Commas inside values
    ''' become spaces, and marks are checked and clamped as in Save.
    ''' </summary>
    Private Sub ViewEval_ExportBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewEval_ExportBtn.Click
        SaveFileDialog1.Filter = "csv File (*.csv)|*.csv"
        SaveFileDialog1.FileName = ""

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK And SaveFileDialog1.FileName <> "" Then
            Try
                Dim nFileNum As Integer
                nFileNum = FreeFile()
                FileOpen(nFileNum, SaveFileDialog1.FileName, OpenMode.Output)

                Dim k As Integer = 0
                Dim l As Integer = 0
                For k = 0 To ViewEval_EvalView.Columns.Count - 1
                    Print(nFileNum, ViewEval_EvalView.Columns(k).HeaderText + ",")
                Next
                Print(nFileNum, vbCr)

                For l = 0 To ViewEval_EvalView.Rows.Count - 1
                    For k = 0 To ViewEval_EvalView.Columns.Count - 1
                        Dim txt As String = ViewEval_EvalView.Item(k, l).Value.ToString

                        If txt.IndexOf(",") > -1 Then txt = txt.Replace(",", " ")

                        If k >= 4 And k Mod 2 = 0 Then
                            'mark missing
                            Dim mark As Integer
                            If Integer.TryParse(txt, mark) Then
                                If mark < 0 Then
                                    mark = 0
                                ElseIf mark > 5 Then
                                    mark = 5
                                End If

                                ViewEval_EvalView.Item(k, l).Value = mark

                            Else
                                'mark not a number, issue warning to user
                                MessageBox.Show("The value " + txt + " is not a number. Please change it and try again.")
                                ' The file must be closed before DeleteFile can remove the partly
                                ' written export.
                                FileClose()
                                My.Computer.FileSystem.DeleteFile(SaveFileDialog1.FileName)

                                Return
                            End If
                        End If

                        Print(nFileNum, txt + ",")
                    Next
                    Print(nFileNum, vbCr)
                Next

                FileClose()
            Catch ex As Exception
                FileClose()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
#End Region 'Export

#End Region

#Region "Miscelaneous Functions"

    ''' <summary>
    ''' Type-ahead for combo boxes. Control keys such as Backspace pass through untouched. Otherwise
    ''' the text before the caret plus the typed key is looked up, first as an exact item and then
    ''' as an item that starts with it. The match is selected, its remaining text is highlighted,
    ''' and the key is marked handled so it is not inserted twice. Example: items Poor and Good,
    ''' typing G at the start selects Good with "ood" highlighted. With no match, the key is typed
    ''' normally.
    ''' </summary>
    Private Sub handleKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        If Char.IsControl(e.KeyChar) Then

            Return
        End If

        Dim cbx As ComboBox = DirectCast(sender, ComboBox)
        Dim input As String = cbx.Text.Substring(0, cbx.SelectionStart) & e.KeyChar
        Dim index As Integer = cbx.FindStringExact(input)
        If index = -1 Then
            index = cbx.FindString(input)
        End If
        If index = -1 Then

            Return
        End If
        cbx.SelectedIndex = index
        cbx.SelectionStart = input.Length
        cbx.SelectionLength = cbx.Text.Length - cbx.SelectionStart
        e.Handled = True
    End Sub

#End Region ' Miscelaneous Functions

#Region " Create Eval "
    ''' <summary>
    ''' The four criteria combos share handleKeyPress.
    ''' </summary>
    Private Sub CreateEval_TypeX_Combo1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateEval_TypeX_Combo1.KeyPress
        Me.handleKeyPress(sender, e)
    End Sub
    Private Sub CreateEval_TypeX_Combo2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateEval_TypeX_Combo2.KeyPress
        Me.handleKeyPress(sender, e)
    End Sub
    Private Sub CreateEval_TypeX_Combo3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateEval_TypeX_Combo3.KeyPress
        Me.handleKeyPress(sender, e)
    End Sub
    Private Sub CreateEval_TypeX_Combo4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateEval_TypeX_Combo4.KeyPress
        Me.handleKeyPress(sender, e)
    End Sub

#End Region 'Create Eval

#Region " VIP Menu "
    ''' <summary>
    ''' The tab is switched first. Playback controls and the duration timer are turned on only when
    ''' openVIP reports success.
    ''' </summary>
    Private Sub Menu_OpenVIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_OpenVIP.Click
        TabBar.SelectTab(ViewVIP)

        If Me.openVIP Then
            View_DurationTimer.Enabled = True
            View_PlayBtn.Enabled = True
            View_PauseBtn.Enabled = True
            View_StopBtn.Enabled = True
            View_SaveBtn.Enabled = True

        End If
    End Sub
    Private Sub Menu_About_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_About.Click
        about.ShowDialog()


    End Sub
    Private Sub Menu_OpenEval_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_OpenEval.Click
        TabBar.SelectTab(ViewEval)
        openEval()
    End Sub
    Private Sub Menu_CreateVIP_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_CreateVIP.Click
        TabBar.SelectTab(CreateVIP)
    End Sub
    Private Sub Menu_CreateEval_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_CreateEval.Click
        TabBar.SelectTab(CreateEval)
        selectVIPFile()
    End Sub
    Private Sub Menu_VIPOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_VIPOnline.Click
        System.Diagnostics.Process.Start("http://www.slideshow-vendor.example/")
    End Sub
    ''' <summary>
    ''' The main window is made fully transparent while the login dialog is open. The registered
    ''' flag is stored only when that dialog returns OK.
    ''' </summary>
    Private Sub Menu_Login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Login.Click
        If Not AppRegistered() Then
            Me.Opacity = 0
            LoginForm.ShowDialog()
            If LoginForm.DialogResult = Windows.Forms.DialogResult.OK Then

                AppSetRegistered(True)
            End If

            ' Form.Opacity is clamped to the range 0 to 1, so 100 restores full opacity.
            Me.Opacity = 100
        Else
            MessageBox.Show("This copy of Virtual-i Presenter has already been registered.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub Menu_PurchaseViP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_PurchaseViP.Click
        System.Diagnostics.Process.Start("http://www.slideshow-vendor.example/purchase/")
    End Sub

    Private Sub ExitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitBtn.Click
        Me.Close()
    End Sub
    Private Sub Menu_VIPMobile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_VIPMobile.Click
        TabBar.SelectTab(ViP_Convert)
        Mobile_OpenVIPFile()
    End Sub

    Private Sub Menu_Criteria_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Criteria.Click
        TabBar.SelectTab(CreateEval)
        Dim chk As New EvalCriteriaHelp
        chk.ShowDialog()
    End Sub
    Private Sub Menu_VIPHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_VIPHelp.Click
        ' With OS = OSTypes.WindowsXP, the help file embedded in the executable is copied beside it,
        ' only if the copy is missing, and then opened through the shell. With OS = OSTypes.Windows7
        ' the support page is opened in the browser. Any other OS value does nothing.
        If OS = OSTypes.WindowsXP Then 'win
            'Copy docs
            Dim name As String = "vip-help.chm"

            Dim path As String = System.Windows.Forms.Application.StartupPath
            Dim fi As New FileInfo(path & "\" & name)
            'Copy the file if it does not exist only
            If Not fi.Exists Then
                Dim asm As Reflection.Assembly = _
         Reflection.Assembly.LoadFrom(Application.ExecutablePath)
                ' Manifest resource names carry the root namespace prefix, so the name is built as
                ' "VirtualIPresenter." plus the file name.
                Dim inFile As System.IO.Stream = _
                 asm.GetManifestResourceStream("VirtualIPresenter." & name)

                'Only write if it is not nothing
                If Not inFile Is Nothing Then
                    Dim reader As New BinaryReader(inFile)

                    ' Reads the whole resource into memory in one call before writing it out.
                    Dim bytes() As Byte = _
                       reader.ReadBytes(CInt(inFile.Length()))

                    Dim outFile As New FileStream( _
                        path & "\" & name, FileMode.Create)

                    Dim writer As New BinaryWriter(outFile)

                    writer.Write(bytes)
                    writer.Flush()
                    writer.Close()
                    outFile.Close()
                    reader.Close()
                End If

            End If

            'Open Form
            System.Diagnostics.Process.Start(path & "\" & name)
        End If

        If OS = OSTypes.Windows7 Then 'Mac
            System.Diagnostics.Process.Start("http://www.slideshow-vendor.example/support/")
        End If
    End Sub

    ''' <summary>
    ''' Creates the mixer on first use, points its recording side at the device whose name matches
    ''' the chosen source, and refills cboAudioInputLine. With OS = OSTypes.WindowsXP, a line that supports
    ''' selection and whose name contains "mic" (in any case) is preselected, the last such line
    ''' winning. Otherwise the first line is chosen. Setting the selection fires
    ''' cboAudioInputLine_SelectedIndexChanged, which applies it to the mixer.
    ''' </summary>
    Private Sub cboAudioSource_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboAudioSource.SelectedIndexChanged
        If create_mixer Is Nothing Then
            create_mixer = New WaveLib.AudioMixer.Mixers
        End If

        ' Emptied first so lines from the previously chosen device do not remain.
        cboAudioInputLine.Items.Clear()
        For Each mixDetail As WaveLib.AudioMixer.MixerDetail In create_mixer.Recording.Devices
            If (mixDetail.MixerName = cboAudioSource.SelectedItem) Then
                create_mixer.Recording.DeviceId = mixDetail.DeviceId
            End If
        Next

        'VIP Microphone Audio Line
        If OS = OSTypes.WindowsXP Then
            Dim match As Boolean = False

            For Each ln As WaveLib.AudioMixer.MixerLine In create_mixer.Recording.UserLines
                cboAudioInputLine.Items.Add(ln.Name)

                If (ln.ContainsSelected) And (ln.Name.ToLower.Contains("mic")) Then
                    match = True
                    cboAudioInputLine.SelectedItem = ln.Name
                End If
            Next

            If (cboAudioInputLine.Items.Count > 0) And (match = False) Then
                cboAudioInputLine.SelectedIndex = 0
            End If

            Return
        End If

    End Sub

    ''' <summary>
    ''' Selects on the mixer the recording line whose name matches the chosen item, but only when
    ''' that line supports selection. Does nothing before the mixer exists.
    ''' </summary>
    Private Sub cboAudioInputLine_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboAudioInputLine.SelectedIndexChanged
        If Not create_mixer Is Nothing Then
            For Each ln As WaveLib.AudioMixer.MixerLine In create_mixer.Recording.UserLines
                If (ln.Name = cboAudioInputLine.SelectedItem) Then
                    If (ln.ContainsSelected) Then
                        ln.Selected = True
                    End If
                End If
            Next
        End If
    End Sub

#End Region ' VIP Menu

#Region " Trial Period "
    ''' <summary>
    ''' Reads the trial start date from the application settings, keyed by the window's Text. The
    ''' first run stores today as the start. Returns TRIAL_PERIOD_DAYS minus the whole days since
    ''' then, which goes negative once the trial has run out. Example: a start 20 days ago gives 15
    ''' - 20 = -5. Changing the window title changes where the settings are kept.
    ''' </summary>
    Private Function TrialPeriodDaysLeft(ByVal DaysTrial As Integer) As Integer
        Dim SavedDateStart As DateTime = GetSetting(Text, _
            "Trial Period", "Date Start", DateTime.MinValue)
        If SavedDateStart.Equals(DateTime.MinValue) Then
            'First time running, save the current date as the start
            SaveSetting(Text, "Trial Period", "Date Start", Date.Today)
            SavedDateStart = Date.Today
        End If
        Return CInt(TRIAL_PERIOD_DAYS - _
            DateDiff("d", SavedDateStart, Today))
    End Function
    ''' <summary>
    ''' Stored under the same Text key as the trial date, as "True" or "False".
    ''' </summary>
    Private Sub AppSetRegistered(ByVal Registered As Boolean)
        SaveSetting(Text, "Trial Period", "Registered", Registered)
    End Sub
    ''' <summary>
    ''' The default False applies until AppSetRegistered has run. CBool parses the stored text back.
    ''' </summary>
    Private Function AppRegistered() As Boolean
        Return CBool(GetSetting(Text, "Trial Period", "Registered", False))
    End Function
#End Region ' Trial Period
    ''' <summary>
    ''' Needs an item selected in ComboBox_EncoderProfiles. A Nothing key makes the Hashtable lookup
    ''' throw. Element 0 of the stored array is converted to Integer on return.
    ''' </summary>
    Private Function getSelectedProfile() As Integer
        Dim selectedName As Object = Me.ComboBox_EncoderProfiles.SelectedItem
        Dim profileKeyPair() As Object = EncoderQualityTable.Item(selectedName)
        Return profileKeyPair(0)
    End Function
End Class
