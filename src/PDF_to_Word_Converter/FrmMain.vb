' Main window of a PDF conversion tool: it checks the product licence, lets the user queue PDF
' files in a grid, and converts or cancels work one grid row at a time. Licence handling runs in
' three stages: the constructor loads and parses the licence through loadLicenseStatus,
' FrmMain_Load shows the update dialog and then sets apploaded, and FrmMain_Shown starts a
' background worker that asks for activation when no licence is found. Each grid row holds one
' PDF, with its full path in cell 5 and its status text in cell 4, and startProcess and the two
' kill functions act on a row by index. The apploaded flag gates adding, starting and the close
' prompt, and forced lets close skip that prompt.
Imports DevExpress.XtraRichEdit
Imports iTextSharp.text.pdf
Imports System.IO
Imports iTextSharp.text
Imports System.ServiceModel
Imports System.Threading
Imports System.Text.RegularExpressions
Imports System.Text
Imports Activatar

Namespace PDF_to_Word_Converter
''' <summary>
''' The window is moved by dragging Panel1, lblCaption or statusColor, which track the cursor offset
''' in the drag, mousex and mousey fields.
''' </summary>
Public Class FrmMain

    Public Property CornerRadius As CornerRadius
    ''' <summary>
    ''' Per-row worker threads: killProcess aborts from th and killSingleProcess aborts from ts,
    ''' both at position tsIndex rather than at the row index.
    ''' </summary>
    Dim th As New List(Of Threading.Thread)
    Dim ts As New List(Of Threading.Thread)

    ''' <summary>
    ''' Shared position into both th and ts, so it has to stay within the bounds of whichever list a
    ''' kill function reads.
    ''' </summary>
    Dim tsIndex As Integer = 0
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' Count of listed files shown on the Start button, set by progressCTR from the last row index.
    ''' </summary>
    Dim nooffiles As Integer
    Dim success As Boolean
    Dim selectedfiles As List(Of Integer)
    Dim isSourceFolder As Boolean
    Dim extension As String
    Dim docFormat As DocumentFormat = New DocumentFormat
    Dim outputOption As String = ""
    Dim wordCount As StringBuilder
    Dim wordCountTotal As Integer = 0
    Dim maxPages As Integer = 12
    Dim activate As Boolean = False
    Dim activatedFreeTrial As Boolean = False
    Dim updater As Threading.Thread
    ''' <summary>
    ''' Every helper path below is built by appending to this folder under the startup directory, so
    ''' the trailing backslash is what separates the folder from each relative part.
    ''' </summary>
    Dim appPath As String = Application.StartupPath & "\MicrosoftAssoc\"
    Dim pdfgen As String = appPath & "PDFGenerator\PDFGen.exe"
    Dim gs As String = appPath & "gs\bin\gswin64.exe"
    Dim ocr As String = appPath & "ocr.cmd"
    Dim PP As Boolean = True, AP As Boolean = True, ASR As Boolean = True, ACC As Boolean = True, AMA As Boolean = True, AMC As Boolean = True, OFAC As Boolean = True
    Private license As ProductLicense
    Private _licenseManager As ProductLicenseManager
    ''' <summary>
    ''' Supplies the hardware ID and hard-drive ID that, joined together, key every licence load in
    ''' this form, plus the version and app name set in the constructor.
    ''' </summary>
    Dim startInfo = New AppInfo()
    ''' <summary>
    ''' Set by btnClose_Click from the exit dialog's answer; Application.Exit runs only while it is
    ''' True.
    ''' </summary>
    Dim close_application As Boolean = True
    ''' <summary>
    ''' Runs worker_DoWork off the UI thread once the form is shown; cancellation is enabled but
    ''' progress reporting is not.
    ''' </summary>
    Private worker As New System.ComponentModel.BackgroundWorker
    Dim resetEvent As New AutoResetEvent(False)
    Private showTrialPanel As Boolean = False
    Private trialMessage As String = ""
    Private Starting As Region
    Dim Form As frmActivation
    Dim isFreeTrial As Boolean = False
    Dim filesizeLimit As Boolean = True
    Dim sourceFolder As String = ""
    Dim showMessageFrm As Boolean = True
    ''' <summary>
    ''' Set when the licence's hardware field does not match this machine, so that btnClose_Click
    ''' exits without asking.
    ''' </summary>
    Dim forced As Boolean = False
    Dim appVersion As Integer = 0
    ''' <summary>
    ''' Stays False until FrmMain_Load has finished showing the update dialog; the add, start and
    ''' close handlers check it.
    ''' </summary>
    Dim apploaded As Boolean = False
    ''' <summary>
    ''' Pipe-separated licence fields kept after a Valid load at start-up; worker_DoWork reads field
    ''' 5 as the days remaining and writes plain ACTIVATED while this is still Nothing.
    ''' </summary>
    Dim line18 As String()
    ''' <summary>
    ''' The user this copy runs for: the Windows user name, matched against licence field 17.
    ''' </summary>
    Dim registeredUser As String = Environment.UserName
    ''' <summary>
    ''' InitializeComponent has to run first because loadLicenseStatus writes to lblStatus,
    ''' statusColor and the form caption. The licence is looked up by the hardware ID followed by
    ''' the hard-drive ID, and loadLicenseStatus then reloads it with the same key and parses its
    ''' fields.
    ''' </summary>
    Sub New()
        InitializeComponent()
        ' Worker object's setting
        worker.WorkerReportsProgress = False
        worker.WorkerSupportsCancellation = True
        AddHandler worker.DoWork, AddressOf worker_DoWork
        AddHandler worker.ProgressChanged, AddressOf worker_ProgressChanged
        AddHandler worker.RunWorkerCompleted, AddressOf worker_RunWorkerCompleted

        startInfo.version = 21
        startInfo.appname = "WordToPDFConverter"
        Dim hk As String = startInfo.HWID
        _licenseManager = New ProductLicenseManager(hk)
        license = _licenseManager.LoadLicense(startInfo.HWID.ToString + startInfo.HardDrive)
        loadLicenseStatus()

    End Sub
    Private Sub worker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs)

    End Sub
    ''' <summary>
    ''' Runs on the worker thread after the form is shown. A new manager reloads the licence, and
    ''' the activation dialog appears only when no licence exists at all; any existing licence,
    ''' valid or not, ends this method with no action. On OK the licence is reloaded through the
    ''' shared _licenseManager, and its status decides between the success message and exit.
    ''' </summary>
    Private Sub worker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Dim theLicenseManager = New Activatar.ProductLicenseManager(startInfo.HWID)
        Dim theProductLicense = theLicenseManager.LoadLicense(startInfo.HWID.ToString & startInfo.HardDrive)

        If theProductLicense Is Nothing Then
            Form = New frmActivation(startInfo)
            Dim r As DialogResult = Form.ShowDialog()

            If r = Windows.Forms.DialogResult.OK Then
                license = _licenseManager.LoadLicense(startInfo.HWID.ToString & startInfo.HardDrive)
                ' A reloaded licence that is not Valid ends the application after the error box.
                If license.LicenseStatus = ProductLicense.ProductLicenseStatus.Valid Then
                    MessageBox.Show(Form, "Your application licence has been successfully activated!", "Activation Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Form.Close()
                    ' line18 is filled only when loadLicenseStatus found a Valid licence at
                    ' start-up, so a first activation shows ACTIVATED instead of a day count.
                    If line18 Is Nothing Then
                        statusActivated("ACTIVATED")
                    Else
                        statusActivated(line18(5) & " days remaining")
                    End If
                    InitializeComponent()
                Else
                    license = _licenseManager.LoadLicense(startInfo.HWID.ToString & startInfo.HardDrive)
                    MessageBox.Show(Form, "Invalid license key or license file!", "Error Activating Software", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    System.Windows.Forms.Application.Exit()
                End If
            Else
' Reached when the first dialog was not OK. The label sits on this If and r never changes, so each
' GoTo re-enters the branch and opens a new activation dialog; the loop ends only when a dialog
' returns OK.
Loopactivations:            If Not r = Windows.Forms.DialogResult.OK Then
                    ' No license key or license file
                    Form = New frmActivation(startInfo)
                    Dim chr As DialogResult = Form.ShowDialog()
                    If chr = Windows.Forms.DialogResult.OK Then
                        license = _licenseManager.LoadLicense(startInfo.HWID.ToString & startInfo.HardDrive)
                        ' When the newly loaded licence is not Valid, no message is shown and the
                        ' worker simply ends.
                        If license.LicenseStatus = ProductLicense.ProductLicenseStatus.Valid Then
                            MessageBox.Show(Form, "Your application licence has been successfully activated!", "Activation Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Form.Close()
                            If line18 Is Nothing Then
                                statusActivated("ACTIVATED")
                            Else
                                statusActivated(line18(5) & " days remaining")
                            End If
                            InitializeComponent()
                        End If
                    Else
                        GoTo Loopactivations
                    End If

                End If

            End If
        End If
    End Sub
    Private Sub worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

    End Sub
    ''' <summary>
    ''' Before loading finishes, or after a hardware mismatch has set forced, the app exits with no
    ''' prompt; otherwise frmAppExit has to return OK.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        If forced Or apploaded = False Then
            close_application = True
        Else
            If (New frmAppExit(registeredUser, region)).ShowDialog() = DialogResult.OK Then
                close_application = True
            Else
                close_application = False
            End If
        End If

        If close_application = True Then
            Application.Exit()
        End If
    End Sub

    Private Sub btnMinimize_Click(sender As Object, e As EventArgs) Handles btnMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner. With the form at (100, 50) and a
    ''' press at screen point (130, 60), the offsets are 30 and 10, and a later move to (200, 100)
    ''' puts the form at (170, 90).
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown, lblCaption.MouseDown
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
        drag = True
    End Sub

    ''' <summary>
    ''' Leaving the panel or caption ends the drag, so a quick move past the edge stops the window
    ''' from following the cursor.
    ''' </summary>
    Private Sub Panel1_MouseLeave(sender As Object, e As EventArgs) Handles Panel1.MouseLeave, lblCaption.MouseLeave
        drag = False
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove, lblCaption.MouseMove
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Adds one grid row per chosen PDF after reading its size and page count. PageCount opens each
    ''' file with PdfReader, so a file it cannot read throws out of this handler before that file's
    ''' row is added.
    ''' </summary>
    Private Sub btnFileAdd_Click(sender As Object, e As EventArgs) Handles btnFileAdd.Click
        If apploaded = False Then
            MessageBox.Show("Application not loaded yet")
            Exit Sub
        End If
        With OpenFileDialog1
            .Filter = "PDF Files (*.pdf)|*.pdf"

            ' Cancel adds nothing; FileNames would still hold the previous selection.
            If .ShowDialog() <> DialogResult.OK Then Exit Sub

            For Each f As String In .FileNames

                ' A path whose name part is empty is skipped and gets no row.
                If System.IO.Path.GetFileNameWithoutExtension(f) <> "" Then

                    Dim page As Integer = 0
                    Dim fSize As Decimal = 0

                    'Add size of pdf but converted to kb
                    fSize = FileSize(f)
                    ' Any file under 10 KB clears filesizeLimit, and nothing here sets it back to
                    ' True.
                    If fSize < 10 Then filesizeLimit = False
                    'Add pages to pdf
                    page = PageCount(f)

                    ' Columns: 0 check box, 1 name without extension, 2 page count (filled below),
                    ' 3 size text, 4 status, 5 full path; startProcess and the kill functions read
                    ' the path back from cell 5.
                    dgvContent.Rows.Add(False, System.IO.Path.GetFileNameWithoutExtension(f), 0, "0.0 KB", "Waiting...", System.IO.Path.GetDirectoryName(f) & "\" & System.IO.Path.GetFileName(f))
                    dgvContent.Rows.Item(dgvContent.Rows.Count - 1).Cells(6).Style.ForeColor = Color.Black
                    dgvContent.Rows.Item(dgvContent.Rows.Count - 1).Cells(6).Style.SelectionForeColor = Color.White
                    Dim cnT As Integer = 0

                    'Figure out size
                    Select Case -1
                        Case fSize Mod 1024
                            cnT = 0
                            fSize = fSize / 1024
                        Case fSize > 1000
                            cnT = cnT + 1
                            fSize = fSize / 1024
                    End Select

                    ' cnT picks the unit suffix: 0 gives KB and 1 gives MB.
                    Select Case cnT
                        Case 0
                            dgvContent.Rows.Item(dgvContent.Rows.Count - 1).Cells(3).Value = fSize.ToString() & " KB"
                        Case 1
                            dgvContent.Rows.Item(dgvContent.Rows.Count - 1).Cells(3).Value = fSize.ToString() & " MB"
                        Case Else
                            dgvContent.Rows.Item(dgvContent.Rows.Count - 1).Cells(3).Value = fSize.ToString() & " GB"
                    End Select
                    'Add page
                    dgvContent.Rows.Item(dgvContent.Rows.Count - 1).Cells(2).Value = page

                    ' Passes the new last index, so the Start button counts every row in the grid,
                    ' not only this batch.
                    progressCTR(dgvContent.Rows.Count - 1)

                End If

            Next
            If rbSourceFolder.Checked Then

            End If
        End With

    End Sub

    ''' <summary>
    ''' Counts the listed files, the row at rIndex the last of them, on the Start button.
    ''' </summary>
    Private Sub progressCTR(rIndex As Integer)
        ' For a last row index of 4 this sets nooffiles to 5 and the button text to Start(5).
        nooffiles = rIndex + 1
        Button3.Text = "Start(" & nooffiles & ")"
    End Sub

    Private Sub dgvContent_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvContent.CellClick

    End Sub

    ''' <summary>
    ''' Converts one row according to the column of the first selected grid cell: column 7 writes
    ''' plain text, column 8 takes the OCR text route, and any other column does nothing but still
    ''' returns True. Any exception, including having no selected cell, returns False.
    ''' </summary>
    Private Function startProcess(rIndex As Integer) As Boolean
        Try
            Dim currentRow As DataGridViewRow = dgvContent.Rows(rIndex)
            Dim output As String = ""
            Dim address As String = currentRow.Cells(5).Value.ToString

            Select Case dgvContent.SelectedCells(0).ColumnIndex
                Case 7
                    output = System.IO.Path.GetDirectoryName(address) & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".txt"

                    ' The final name is the source name with .txt, placed in sourceFolder when
                    ' isSourceFolder is set and in txtOutFolder otherwise; for example,
                    ' C:\in\a.pdf with output folder D:\out gives D:\out\a.txt.
                    If isSourceFolder Then
                        output = sourceFolder & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".txt"
                    Else
                        output = txtOutFolder.Text & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".txt"
                    End If
                    toPlainText(address, output)
                    ' Cell 2, which held the page count, is overwritten with 100 once the text
                    ' conversion returns.
                    currentRow.Cells(2).Value = 100
                Case 8
                    output = System.IO.Path.GetDirectoryName(address) & "\" & outputOption & System.IO.Path.GetFileNameWithoutExtension(address) & ".txt"

                    ' Same output-folder rule as column 7; the OCR route is also given the row's
                    ' name cell.
                    If isSourceFolder Then
                        output = sourceFolder & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".txt"
                    Else
                        output = txtOutFolder.Text & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".txt"
                    End If
                    toOCRWordPlainText(address, output, currentRow.Cells(1))

                Case Else
            End Select

        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Cancels one row's work using the ts thread list. It returns True without acting when a .tmp
    ''' file exists beside the source or when isSourceFolder is set. Otherwise it checks every PDF
    ''' in the source folder whose name starts with the source's base name; the source matches too,
    ''' so the cancel branch runs only when it and all other matches are zero bytes long.
    ''' </summary>
    Private Function killSingleProcess(rIndex As Integer) As Boolean
        Try
            Dim currentRow As DataGridViewRow = dgvContent.Rows(rIndex)
            Dim address As String = currentRow.Cells(5).Value.ToString
            Dim nonEmptyFound As Boolean = False
            Dim oldFile As String = System.IO.Path.GetDirectoryName(address) & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".pdf"
            Dim matchingFiles As String() = System.IO.Directory.GetFiles(System.IO.Path.GetDirectoryName(address), System.IO.Path.GetFileNameWithoutExtension(address) & "*.pdf", SearchOption.TopDirectoryOnly)
            Dim tempFile As String = System.IO.Path.GetDirectoryName(address) & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".tmp"

            If File.Exists(tempFile) Then
                Return True
            End If
            If isSourceFolder Then
                Return True
            End If

            For Each f As String In matchingFiles
                If FileLen(f) <> 0 Then
                    nonEmptyFound = True
                End If
            Next
            If nonEmptyFound = False Then

                ' Only the last entry is tested for Nothing, but the entry aborted is the one at
                ' tsIndex; an empty ts makes Item(-1) throw, which returns False before the row is
                ' marked.
                If Not ts.Item(ts.Count - 1) Is Nothing Then

                    ts.Item(tsIndex).Abort()

                End If

                currentRow.Cells(4).Value = "Cancelled"
                ' File.Copy does not overwrite, so an existing .txt with the same name throws and
                ' the function returns False.
                If System.IO.File.Exists(oldFile) Then
                    If Not FileLen(oldFile) = 0 Then
                        File.Copy(oldFile, System.IO.Path.GetDirectoryName(address) & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".txt")
                        File.Delete(oldFile)
                    End If
                End If

            End If

        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Runs the same checks and cancel steps as killSingleProcess, but aborts a thread from the th
    ''' list instead of ts.
    ''' </summary>
    Private Function killProcess(rIndex As Integer) As Boolean
        Try
            Dim currentRow As DataGridViewRow = dgvContent.Rows(rIndex)
            Dim address As String = currentRow.Cells(5).Value.ToString
            Dim nonEmptyFound As Boolean = False
            Dim oldFile As String = System.IO.Path.GetDirectoryName(address) & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".pdf"
            Dim matchingFiles As String() = System.IO.Directory.GetFiles(System.IO.Path.GetDirectoryName(address), System.IO.Path.GetFileNameWithoutExtension(address) & "*.pdf", SearchOption.TopDirectoryOnly)
            Dim tempFile As String = System.IO.Path.GetDirectoryName(address) & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".tmp"

            If File.Exists(tempFile) Then
                Return True
            End If
            If isSourceFolder Then
                Return True
            End If

            For Each f As String In matchingFiles
                If FileLen(f) <> 0 Then
                    nonEmptyFound = True
                End If
            Next
            If nonEmptyFound = False Then

                If Not th.Item(th.Count - 1) Is Nothing Then

                    th.Item(tsIndex).Abort()

                End If

                currentRow.Cells(4).Value = "Cancelled"
                If System.IO.File.Exists(oldFile) Then
                    If Not FileLen(oldFile) = 0 Then
                        File.Copy(oldFile, System.IO.Path.GetDirectoryName(address) & "\" & System.IO.Path.GetFileNameWithoutExtension(address) & ".txt")
                        File.Delete(oldFile)

                    End If
                End If

            End If

        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Runs the ts-based cancel for every row in order; the Boolean result of each row is
    ''' discarded.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)

        For i = 0 To dgvContent.RowCount - 1

            killSingleProcess(i)

        Next
    End Sub

    ''' <summary>
    ''' True only when some output folder text has been entered; the path is not checked against the
    ''' disk.
    ''' </summary>
    Private Function initialInformation() As Boolean
        Try
            If txtOutFolder.Text = "" Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Stops with a message until FrmMain_Load has finished, then checks the output folder.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        If apploaded = False Then
            MessageBox.Show("Application not loaded yet")
            Exit Sub
        End If
        If initialInformation() = False Then

        Else

        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)

    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs)

    End Sub

    Private Sub startParallel(parallelFiles As List(Of Integer))

    End Sub
    Private Sub parallelWork(i As Integer)

    End Sub
    Private Sub queueWork(ByRef queuedfiles As List(Of Integer))

    End Sub

    Public Sub toPlainText(inputFile As String, outputFile As String)

    End Sub

    Public Sub toOCRWordDocumentFormat(inputFile As String, outputFile As String, cell As DataGridViewCell)

    End Sub

    Public Sub toOCRWordPlainText(inputFile As String, outputFile As String, cell As DataGridViewCell)

    End Sub


    Public Sub toSearchablePDF(inputFile As String, outputFile As String, cell As DataGridViewCell)

    End Sub

    ''' <summary>
    ''' Runs after the constructor's licence check and before Shown starts the activation worker.
    ''' The update dialog is modal, so apploaded, and with it adding, starting and the close prompt,
    ''' stays off until that dialog closes.
    ''' </summary>
    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cbFormats.SelectedIndex = 0
        CheckForUpdatesToolStripMenuItem.PerformClick()
        apploaded = True

    End Sub
    Public Sub checkUpdate()

    End Sub
    Public Function LoadSettings()

        Try

        Catch d As Exception

        End Try

        EnableFeatures()


    End Function
    ''' <summary>
    ''' The dialog result is ignored: cancel leaves SelectedPath as it was, so the box gets the last
    ''' chosen folder, or empty text on first use, which makes initialInformation return False.
    ''' </summary>
    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        FolderBrowserDialog1.ShowNewFolderButton = True
        With FolderBrowserDialog1
            .ShowDialog()
            txtOutFolder.Text = .SelectedPath
        End With


    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        If apploaded = False Then
            MessageBox.Show("Application not loaded yet")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Opens the product's help page in the default browser; btnHelp_Click opens the same page.
    ''' </summary>
    Private Sub lblWebsite_Click(sender As Object, e As EventArgs) Handles lblWebsite.Click
        Process.Start("http://www.pdfwordtool.example/PDF-to-Word_U8200.aspx")
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        Process.Start("http://www.pdfwordtool.example/PDF-to-Word_U8200.aspx")
    End Sub

    ''' <summary>
    ''' Only Panel1 ends a drag on button release; on lblCaption a drag is ended by MouseLeave
    ''' instead.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        drag = False
    End Sub

    Private Sub chkAP_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkASR_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkACC_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkAMA_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkAMC_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkOFAC_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub chkPP_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Dim frmR As New FrmAccountDetails

        frmR.ShowDialog()


    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Reloads the licence, and for a Valid one splits LicenseData on pipes and checks three fields
    ''' in order: 18 against this machine, 17 against the user, and 2 for the licence kind, with
    ''' field 5 as the days left. Expired, held, invalid and unactivated licences each set a red
    ''' status and a caption suffix instead. Statuses not named in the Select Case change nothing.
    ''' </summary>
    Private Sub loadLicenseStatus()
        license = _licenseManager.LoadLicense(startInfo.HWID.ToString & startInfo.HardDrive)

        Select Case license.LicenseStatus
            Case ProductLicense.ProductLicenseStatus.Valid

                ' Parse additional license data
                Dim lines() As String = license.LicenseData.Split(New [Char]() {"|"c})
                ' The same split as lines, kept in a field so that worker_DoWork can read the day
                ' count later.
                line18 = license.LicenseData.Split(New [Char]() {"|"c})
                MessageBox.Show(lines(2))


                ' Field 18 must equal the hardware ID followed by the hard-drive ID, the same text
                ' used as the load key. LicenseData with fewer than 19 fields throws
                ' IndexOutOfRangeException, which is not caught here and so leaves the
                ' constructor.
                If lines(18) = startInfo.HWID + startInfo.HardDrive Then

                    license = _licenseManager.LoadLicense(startInfo.HWID.ToString & startInfo.HardDrive)
                    ' Field 17 must equal registeredUser; otherwise the app quits after a message.
                    If lines(17) = registeredUser Then
                        ' A field 2 value other than Activated or Free Trial leaves the status and
                        ' caption unchanged.
                        If (lines(2) = "Activated") Then
                            statusActivated(lines(5) & " days remaining")

                            isFreeTrial = False

                            ' If these raise Click, btnFileAdd_Click stops at its apploaded check,
                            ' because the constructor runs before FrmMain_Load.
                            btnFileAdd.PerformClick()
                            btnFileAdd.PerformClick()

                        ElseIf (lines(2) = "Free Trial") Then

                            btnFileAdd.PerformClick()
                            btnFileAdd.PerformClick()
                            Me.Text &= "  (Trial Mode)"

                        End If
                    Else
                        MessageBox.Show("User credentials do not match!")
                        Application.Exit()
                    End If
                Else
                    Me.Text &= "  (Unactivated)"
                    MessageBox.Show("Hardware Key does not match. Copying may have happened!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    statusNotActivated("NOT ACTIVATED")
                    ' forced lets btnClose_Click exit without the confirmation dialog.
                    forced = True
                    Button1.PerformClick()

                End If
            ' Expired and held licences get the same red status; unlike the invalid case,
            ' isFreeTrial is not set here.
            Case ProductLicense.ProductLicenseStatus.Expired, ProductLicense.ProductLicenseStatus.Hold
                Me.Text &= "  (Expired)"
                statusNotActivated("NOT ACTIVATED")

                Button1.PerformClick()


            ' An invalid or unactivated licence marks the session as a free trial.
            Case ProductLicense.ProductLicenseStatus.Invalid, ProductLicense.ProductLicenseStatus.NotActivated

                statusNotActivated("NOT ACTIVATED")

                Button1.PerformClick()
                isFreeTrial = True
                Me.Text &= "  (Unactivated)"

        End Select

    End Sub

    ''' <summary>
    ''' Shared by loadLicenseStatus and worker_DoWork as the green marker for a working licence;
    ''' statusNotActivated uses red.
    ''' </summary>
    Private Sub statusActivated(status As String)
        lblStatus.Text = status
        label2.Visible = False
        statusColor.BackColor = Color.Green
    End Sub

    Private Sub statusNotActivated(status As String)
        lblStatus.Text = status
        label2.Visible = False
        statusColor.BackColor = Color.Red

    End Sub

    Private Sub btnActivationStatus_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

        SettingsToolStripMenuItem.PerformClick()
    End Sub

    Private Sub Free()

    End Sub
    Private Sub FreeTrial()

    End Sub
    Private Sub FullActivated()

    End Sub
    ''' <summary>
    ''' Opens the PDF with iTextSharp's PdfReader only to read its page count, then closes it; the
    ''' count is returned through the function name.
    ''' </summary>
    Private Function PageCount(ByVal FileName As String) As Integer
        Dim reader As New PdfReader(FileName)
        PageCount = reader.NumberOfPages
        reader.Close()
    End Function
    ''' <summary>
    ''' Bytes divided by 1024 and rounded to one decimal; 5000 bytes gives 4.8828, shown as 4.9.
    ''' </summary>
    Private Function FileSize(ByVal FileName As String) As Decimal
        Return Math.Round(New FileInfo(FileName).Length / 1024D, 1)
    End Function
    ''' <summary>
    ''' DoEvents processes pending window messages, so the restored window repaints before the
    ''' handler returns.
    ''' </summary>
    Private Sub ShowWordToPDFConverterToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Normal
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The window is modal, so the caller, including FrmMain_Load, waits until it closes.
    ''' </summary>
    Private Sub CheckForUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        Dim updateWindow As frmUpdate = New frmUpdate()
        updateWindow.ShowDialog()
    End Sub
    Private Sub NotifyIcon1_DoubleClick(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Normal
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Goes through btnClose, so the same exit rules and confirmation apply.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs)
        btnClose.PerformClick()
    End Sub

    Private Sub lblCaption_MouseDown(sender As Object, e As MouseEventArgs)

    End Sub

    Private Sub lblCaption_MouseLeave(sender As Object, e As EventArgs)

    End Sub

    Private Sub lblCaption_MouseMove(sender As Object, e As MouseEventArgs)

    End Sub

    Private Sub lblCaption_MouseUp(sender As Object, e As MouseEventArgs)

    End Sub

    ''' <summary>
    ''' Same offset capture as Panel1_MouseDown, for dragging by the status marker;
    ''' statusColor_MouseUp leaves drag as it is.
    ''' </summary>
    Private Sub statusColor_MouseDown(sender As Object, e As MouseEventArgs)
        mousex = MousePosition.X - Me.Left
        mousey = MousePosition.Y - Me.Top
        drag = True

    End Sub

    Private Sub statusColor_MouseMove(sender As Object, e As MouseEventArgs)
        If drag Then
            Me.Top = MousePosition.Y - mousey
            Me.Left = MousePosition.X - mousex
        End If

    End Sub

    Private Sub statusColor_MouseUp(sender As Object, e As MouseEventArgs)


    End Sub

    Private Sub CheckBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox6_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CheckBox4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)

    End Sub

    Public Function NotActivated()

    End Function

    Private Sub Label10_Click(sender As Object, e As EventArgs)

    End Sub

    Public Sub ShowMessage()

    End Sub

    Public Sub EnableFeatures()

    End Sub
    ''' <summary>
    ''' End stops the process at once, so closing cannot be cancelled from here.
    ''' </summary>
    Private Sub FrmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        End
        Application.Exit()
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs)

    End Sub
    ' Function to test if the PDF is password protected.  
    Public Shared Function IsPasswordProtected(pdfFilePath As String) As Boolean

    End Function ' End IsPasswordProtected   
    ' Check to see what file name to save with if there is already a file that exists  

    Public Shared Function getNextFileName(fileName As String) As String

        Return 1.ToString()
    End Function

    ''' <summary>
    ''' Starts the activation check only once the window is shown, which is after Load has run.
    ''' </summary>
    Private Sub FrmMain_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        worker.RunWorkerAsync()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub cbFormats_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub
End Class
End Namespace
