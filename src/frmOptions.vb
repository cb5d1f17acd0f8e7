' Presents an options dialog that loads application settings into tabbed controls, lets the user
' test the SQL Server and ODBC-based Oracle connection strings, and saves the settings back to
' My.Settings when OK passes validation. A side menu of buttons selects tabs by name: a button
' named "btnX" maps to a tab page named "tabX", and the same mapping runs backwards to label the
' current tab. OnLoad must create the form validator before LoadAppSettings registers text boxes
' with it. The two tested-string fields hold the last connection strings taken as working, and
' ValidateSettings warns when the text boxes no longer match them.
#Region " Class Imports"
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.IO
Imports NorthernApex
Imports NorthernApex.Logger
Imports NorthernApex.Windows
#End Region

Public Class frmOptions

#Region " Class Variables"


    ''' <summary>
    ''' Tab most recently switched to, so SetCurrentTab can skip a request for the tab already
    ''' shown.
    ''' </summary>
    Private mCurrentTab As TabPage = Nothing
    ''' <summary>
    ''' When True, OnLoad disables every tab page so the settings can be seen but not edited.
    ''' </summary>
    Private mViewOnly As Boolean = False

#End Region

#Region " Custom Controls "

    ''' <summary>
    ''' Created in OnLoad; LoadAppSettings registers the required text boxes with it, and
    ''' ValidateSettings asks it whether the Oracle select command is filled in.
    ''' </summary>
    Private mValidator As NorthernApex.Windows.Forms.FormValidator

#End Region

#Region " Class Properites "

    ''' <summary>
    ''' Last SQL connection string that was loaded from settings or opened successfully;
    ''' ValidateSettings compares the trimmed text box against it to detect untested edits.
    ''' </summary>
    Private mTestedSQLConnectionString As String = ""
    ''' <summary>
    ''' Same role as the SQL field, for the Oracle connection string, updated only when the Oracle
    ''' test reports the database open.
    ''' </summary>
    Private mTestedOracleConnectionString As String = ""

#End Region

#Region " General Window Management "

#Region " Constructors & Initializers & Destructors "

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        Try

            MyBase.OnLoad(e)
            lblVersion.Text = "Version:  " & My.Application.Info.Version.ToString


            '   Check if this is for View only
            Dim CTRL As Control
            ' Each tab page is a container, so disabling it also disables every control on it.
            For Each CTRL In tbcOptions.TabPages
                CTRL.Enabled = Not mViewOnly
            Next CTRL


            '   Set-up Window
            mCurrentTab = Nothing
            ' Highlighting the button also switches to its tab; mCurrentTab was cleared just above
            ' so the equality check in SetCurrentTab cannot skip this first switch.
            GUISetSelectedOperationButton(btnDatabase)
            SetCurrentTab(btnDatabase)

            '   Initialize Form Validator
            mValidator = New NorthernApex.Windows.Forms.FormValidator
            ' Registered before settings are loaded so any focus jump the validator makes later
            ' also brings the owning tab forward.
            AddHandler mValidator.MovingFocusToControl, AddressOf mValidator_MovingFocusToControl


            '   Load CFG Variables
            LoadAppSettings()

        Catch ex As Exception
            ' A failure anywhere above is only logged; the form still opens with whatever was set
            ' before the exception.
            Logger.AppLogger.LogMsgUncond(LogLevel.Critical, "Error in {0}.{1}() = {2}", "frmOptions", "OnLoad", ex.ToString)
        End Try
    End Sub

#End Region

#Region " Form Events "


    '   Buttons    
    Private Sub btnSQLTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSQLTest.Click
        ' TestSQLConnectionString catches its own exceptions, so the button is re-enabled after a
        ' failed test as well as a successful one.
        Try

            '   Disable button during Test
            btnSQLTest.Enabled = False

            '   Main Functionality
            TestSQLConnectionString(txtSQLConnectionString.Text.Trim)

            '   Re-enable button after Test
            btnSQLTest.Enabled = True

        Catch ex As Exception
            Logger.AppLogger.LogMsgUncond(LogLevel.Critical, "Error in {0}.{1}() = {2}", "frmOptions", "btnSQLTest_Click", ex.ToString)
        End Try
    End Sub
    Private Sub btnTestOracleConnection_Click(sender As Object, e As EventArgs) Handles btnTestOracleConnection.Click
        ' Any exception here is swallowed without logging, unlike the SQL test handler.
        Try
            '   Disable button during Test
            btnTestOracleConnection.Enabled = False

            '   Main Functionality
            TestOracleConnection(txtOracleConnection.Text.Trim)

            '   Re-enable button after Test
            btnTestOracleConnection.Enabled = True

        Catch ex As Exception
            '   Do nothing 
        End Try
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' DialogResult is set only when validation passes, so a rejected validation or a save
        ' failure leaves the dialog open for correction.
        Try

            '   Check for valid contents
            If ValidateSettings() Then

                '   Save Settings
                SaveAppSettings()

                '   Close Dialog
                Me.DialogResult = System.Windows.Forms.DialogResult.OK

            End If

        Catch ex As Exception
            Logger.AppLogger.LogMsgUncond(LogLevel.Critical, "Error in {0}.{1}() = {2}", "frmOptions", "btnOK_Click", ex.ToString)
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        oskbOptions.HideKeyboard()
        ' Setting DialogResult closes a dialog shown with ShowDialog; nothing is saved on this
        ' path.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    '   FormValidator Events

    Public Sub mValidator_MovingFocusToControl(ByVal Ctrl As Control)

        '   Jump to Tab of Control
        SetCurrentTab(TryCast(Ctrl.Parent, TabPage), Nothing)

    End Sub
#End Region

#End Region

#Region " Populate Form Objects "

    ''' <summary>
    ''' Copies stored settings into the controls and records the loaded connection strings as
    ''' already tested, so unchanged strings raise no untested warning on OK.
    ''' </summary>
    Private Sub LoadAppSettings()

        Try

            '   Set General Tab
            cbEnableVerboseLogging.Checked = My.Settings.VerboseLoggingEnabled
            cbEnableVerboseLogging1.Checked = My.Settings.VerboseLoggingEnabled

            '   Set SQL Database Tab
            chkEnableOracle.Checked = My.Settings.EnableOracleConnection
            mValidator.AddNotBlank(txtSQLConnectionString, My.Settings.HostDBConnectionString.Trim)
            ' Read from the text box right after registration, so the tested value matches exactly
            ' what ValidateSettings will later compare.
            mTestedSQLConnectionString = txtSQLConnectionString.Text.Trim
            mValidator.AddNotBlank(txtOracleConnection, My.Settings.OracleConnectionString.Trim)
            mTestedOracleConnectionString = txtOracleConnection.Text.Trim
            mValidator.AddNotBlank(txtSelectCommand, My.Settings.OracleSelectCmd.Trim)


        Catch ex As Exception
            Logger.AppLogger.LogMsgUncond(LogLevel.Critical, "Error in {0}.{1}() = {2}", "frmOptions", "LoadAppSettings", ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Returns True only when every check passes or the user answers Yes to each warning; checks
    ''' run in a fixed order and stop at the first refusal, moving focus to the offending field.
    ''' </summary>
    Private Function ValidateSettings() As Boolean

        Try

            '   SQL Database Connection String
            If txtSQLConnectionString.Text.Trim = "" Then
                ' Answering Yes accepts a blank string; if it was also blank when loaded, the
                ' untested check below finds it unchanged and asks nothing more.
                If MessageBox.Show("A SQL Connection String is blank. Continue?", "Warning...", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> System.Windows.Forms.DialogResult.Yes Then

                    '   Jump to Tag
                    tbcOptions.SelectedTab = tbcOptions.TabPages("tabDatabase")
                    txtSQLConnectionString.Select()


                    '   Set return flag
                    Return False
                End If
            End If
            ' Example: the loaded string is edited and never tested, so the trimmed text differs
            ' from the stored value and the user is asked before continuing.
            If txtSQLConnectionString.Text.Trim <> Me.mTestedSQLConnectionString Then
                If MessageBox.Show("A SQL Connection String has been changed without Testing.  Continue without testing?", "Warning...", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> System.Windows.Forms.DialogResult.Yes Then

                    '   Jump to Tag
                    tbcOptions.SelectedTab = tbcOptions.TabPages("tabDatabase")
                    txtSQLConnectionString.Select()

                    '   Set return flag
                    Return False
                End If
            End If

            ' ORACLE Connection String 
            If chkEnableOracle.Checked Then
                ' The Oracle checks run only when the Oracle connection is enabled; with it
                ' disabled, blank or untested Oracle fields are saved without warning.
                If txtOracleConnection.Text.Trim = "" Then
                    If MessageBox.Show("A Oracle Connection String is blank. Continue?", "Warning...", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> System.Windows.Forms.DialogResult.Yes Then

                        '   Jump to Tag
                        tbcOptions.SelectedTab = tbcOptions.TabPages("tabDatabase")
                        txtOracleConnection.Select()


                        '   Set return flag
                        Return False
                    End If
                End If
                If txtOracleConnection.Text.Trim <> Me.mTestedOracleConnectionString Then
                    If MessageBox.Show("A Oracle Connection String has been changed without Testing.  Continue without testing?", "Warning...", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> System.Windows.Forms.DialogResult.Yes Then

                        '   Jump to Tag
                        tbcOptions.SelectedTab = tbcOptions.TabPages("tabDatabase")
                        txtOracleConnection.Select()

                        '   Set return flag
                        Return False
                    End If
                End If

                ' ORACLE SELECT Command 
                If Not mValidator.IsControlValid(txtSelectCommand) Then
                    ' Unlike the connection string warnings, this offers no way to continue; the
                    ' select command is mandatory whenever Oracle is enabled.
                    MessageBox.Show("A Oracle Select Command is Required. Please correct!", "Warning...", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtSelectCommand.Focus()
                    txtSelectCommand.SelectAll()
                    Return False
                End If

            End If


            '   Return true by default
            Return True

        Catch ex As Exception
            Logger.AppLogger.LogMsgUncond(LogLevel.Critical, "Error in {0}.{1}() = {2}", "frmOptions", "ValidateSettings", ex.ToString)
            ' An exception during validation counts as failure, so the dialog stays open.
            Return False
        End Try


    End Function
    Private Sub SaveAppSettings()

        ' Errors are logged and rethrown, so btnOK_Click keeps the dialog open when the save fails.
        Try

            '   Store to App-Settings Cache
            My.Settings.VerboseLoggingEnabled = cbEnableVerboseLogging.Checked
            ' The two toggles follow each other, so both assignments save the user's last choice.
            My.Settings.VerboseLoggingEnabled = cbEnableVerboseLogging1.Checked
            ' Strings are trimmed before saving, matching the trimmed comparisons made during
            ' validation.
            My.Settings.HostDBConnectionString = Me.txtSQLConnectionString.Text.Trim
            My.Settings.OracleConnectionString = Me.txtOracleConnection.Text.Trim
            My.Settings.OracleSelectCmd = Me.txtSelectCommand.Text.Trim
            My.Settings.EnableOracleConnection = chkEnableOracle.Checked

            '   Save Changes to Config File
            My.Settings.Save()

        Catch ex As Exception
            Logger.AppLogger.LogMsgUncond(LogLevel.Critical, "Error in {0}.{1}() = {2}", "frmOptions", "SaveAppSettings", ex.ToString)
            Throw
        End Try

    End Sub

#End Region

#Region " Custom Control Events & Functions "

    '   Configuration Tabs

    Private Sub SetCurrentTab(ByVal but As Button)
        If but Is Nothing Then Exit Sub

        ' Button "btnDatabase" yields Substring(3) "Database" and tab name "tabDatabase"; a button
        ' name shorter than three characters would throw, and a missing tab gives Nothing, which
        ' the overload ignores.
        Dim t As TabPage = TryCast(FindControlInContainer(Me.tbcOptions, "tab" & but.Name.Substring(3)), TabPage)
        SetCurrentTab(t, but)

    End Sub
    Private Sub SetCurrentTab(ByVal t As TabPage, ByVal but As Button)
        If t Is Nothing Then Exit Sub

        ' Reselecting the tab already shown leaves the tab and the label untouched.
        If t.Equals(mCurrentTab) = False Then

            '   Switch Tab
            tbcOptions.SelectedTab = t
            mCurrentTab = t

            '   Load Option Name
            If but Is Nothing Then but = FindButtonInTableLayoutPanel(Me.tlpMenu, TabPageToButtonName(t))

            '   Set Text
            If but IsNot Nothing Then
                ' Example: button text "Database" gives the heading "Database Options".
                lblOptionName.Text = but.Text & " Options"
            Else
                lblOptionName.Text = "ERROR!"
            End If
        End If
    End Sub
    Private Function FindButtonInTableLayoutPanel(ByVal tp As TableLayoutPanel, ByVal name As String) As Button
        If tp Is Nothing Then Return Nothing

        Return TryCast(FindControlInContainer(tp, name), Button)

    End Function
    ''' <summary>
    ''' Checks all direct children first, then recurses into each child in order, returning the
    ''' first control whose Name matches exactly, or Nothing when none does.
    ''' </summary>
    Private Function FindControlInContainer(ByVal ctrl As Control, ByVal name As String) As Control

        '   Try to locate in this level of collection. 
        For Each c As Control In ctrl.Controls
            If c.Name = name Then
                Return c
            End If
        Next

        '   Search recusively for control in containers
        For Each c As Control In ctrl.Controls
            Dim m As Control = FindControlInContainer(c, name)
            If m IsNot Nothing Then
                Return m
            End If
        Next

        '   Not found
        Return Nothing

    End Function
    Private Function TabPageToButtonName(ByVal tab As TabPage) As String
        ' Reverse of the button-to-tab mapping: "tabGeneral" becomes "btnGeneral".
        Return "btn" & tab.Name.Substring(3)
    End Function
#End Region

#Region " Funcitons & Events for Operation Buttons "

    ''' <summary>
    ''' Shared by all five side menu buttons; TryCast gives Nothing for any other sender, which then
    ''' only resets the button colours.
    ''' </summary>
    Private Sub btnSideMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGeneral.Click, btnSecurity.Click, btnDatabase.Click, btnRG900RFID.Click, btnTagData.Click
        Dim selectedbutton As Button = TryCast(sender, Button)
        GUISetSelectedOperationButton(selectedbutton)
    End Sub
    ''' <summary>
    ''' Every control in tlpMenu must be a Button, because the loop casts each one and would throw
    ''' on any other type.
    ''' </summary>
    Private Sub GUISetSelectedOperationButton(ByVal SelectedButton As Button)

        '   Reset Background Color for Each Button
        For Each SideButton As Button In tlpMenu.Controls
            SideButton.BackColor = SystemColors.Control
        Next

        '   Set first button
        If SelectedButton IsNot Nothing Then
            SelectedButton.BackColor = Color.LightGreen
            SetCurrentTab(SelectedButton)
        End If

    End Sub

#End Region

#Region " Online Tests "
    ''' <summary>
    ''' The connection is opened and closed only to prove the string works; Using disposes it even
    ''' when Open throws, and the tested value is recorded only after Open succeeds.
    ''' </summary>
    Private Sub TestSQLConnectionString(ByVal ConnectionString As String)

        Try

            '   Establish connection
            Using sqlConn As New SqlConnection

                '   Set Connection String 
                sqlConn.ConnectionString = ConnectionString

                '   Open / Close Test
                sqlConn.Open()
                sqlConn.Close()

            End Using

            '   Set result
            Me.mTestedSQLConnectionString = ConnectionString


            '   Update Status
            MessageBox.Show("Database Connection Successfully!", "Connection Test", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch sqlx As SqlClient.SqlException

            '   Warning that SQL Connection Failed
            MessageBox.Show(sqlx.Message, "SQL Exception", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' SqlException is caught before the general handler so server and login failures get
            ' their own caption and log text; other errors, such as a malformed string, fall to
            ' the handler below.
            Logger.AppLogger.LogMsgUncond(LogLevel.Critical, "SqlClient.SqlException in {0}.{1}() = {2}", "frmOptions", "TestSQLConnectionString", sqlx.ToString)

        Catch ex As Exception

            '   Warning that SQL Connection Failed
            MessageBox.Show(ex.Message, "Exception", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Logger.AppLogger.LogMsgUncond(LogLevel.Critical, "Error in {0}.{1}() = {2}", "frmOptions", "TestSQLConnectionString", ex.ToString)

        End Try


    End Sub
    Private Sub TestOracleConnection(ByVal connectionString As String)
        Try

            Dim OracleODBCMgr As clsOracleODBCMgr
            ' The manager is built and opened from the text box itself; the caller passes that
            ' same trimmed text, which is what gets stored as tested.
            OracleODBCMgr = New clsOracleODBCMgr(txtOracleConnection.Text.Trim)
            OracleODBCMgr.OpenDatabase(txtOracleConnection.Text.Trim)

            ' The tested value changes only when the manager reports the database open; a closed
            ' result shows a failure message without touching it.
            If OracleODBCMgr.IsOpen Then
                '   Set Result to Control Global Var
                Me.mTestedOracleConnectionString = connectionString

                '   Close O Connection
                OracleODBCMgr.CloseDatabase()

                '   Update Status
                MessageBox.Show("Database Connected Successfully!", "Connection Test", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                '   Update Status
                MessageBox.Show("Database Connected Failed!", "Connection Test", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ocdbex As Odbc.OdbcException

            '   Warning that Oracle Connection Failed
            MessageBox.Show(ocdbex.Message, "ODBC Exception", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Logger.AppLogger.LogMsgUncond(LogLevel.Critical, "ODBCClient.SqlException in {0}.{1}() = {2}", "frmOptions", "TestOracleConnectionString", ocdbex.ToString)
        Catch ex As Exception
            '   Warning that Oracle Connection Failed
            MessageBox.Show(ex.Message, "Exception", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Logger.AppLogger.LogMsgUncond(LogLevel.Critical, "Error in {0}.{1}() = {2}", "frmOptions", "TestOracleConnectionString", ex.ToString)
        End Try

    End Sub
#End Region

    Private Sub cbEnableVerboseLogging_CheckedChanged(sender As Object, e As EventArgs) Handles cbEnableVerboseLogging.CheckedChanged
        ' Image 0 marks the checked state and image 1 the unchecked state.
        If cbEnableVerboseLogging.Checked = True Then
            cbEnableVerboseLogging.ImageIndex = 0
        Else
            cbEnableVerboseLogging.ImageIndex = 1
        End If
        ' Copies the state to the twin toggle; its handler writes the same value back here, which
        ' this box already holds, ending the exchange between the two handlers.
        cbEnableVerboseLogging1.Checked = cbEnableVerboseLogging.Checked
    End Sub

    Private Sub oskbOptions_Load(sender As Object, e As EventArgs) Handles oskbOptions.Load

        ' Places the keyboard at the form's left edge, directly below its bottom edge.
        oskbOptions.PositionKeyboard(Me.Left, Me.Top + Me.Height)

    End Sub

    Private Sub cbEnableVerboseLogging1_CheckedChanged(sender As Object, e As EventArgs) Handles cbEnableVerboseLogging1.CheckedChanged
        If cbEnableVerboseLogging1.Checked = True Then
            cbEnableVerboseLogging1.ImageIndex = 0
        Else
            cbEnableVerboseLogging1.ImageIndex = 1
        End If
        ' Mirror of the handler above, keeping both toggles in step whichever one the user
        ' changes.
        cbEnableVerboseLogging.Checked = cbEnableVerboseLogging1.Checked
    End Sub
End Class
