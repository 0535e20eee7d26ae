' Runs the activation screen: it shows the machine serial, takes a twelve-character authorization
' code, and otherwise lets the user start or continue a fourteen-day trial. On load the form
' applies the current theme and fills three serial boxes from SecurityManager. Activation checks
' the typed key with SecurityManager.CheckKey and stores a good key in settings. Trial state is
' kept in the public fields and copied into My.Settings, which each trial method saves; the start
' date is also written to the registry. Both the activation and trial paths hide this form and
' show one shared Converter form modally.
Option Explicit On
Imports Microsoft.Win32

Imports System.Threading
Imports System.Resources

Imports System.Drawing.SystemColors
Imports System.Runtime.InteropServices
Public Class Activation
    ''' <summary>
    ''' First trial day; it is set only while it still equals Nothing, so a later Start Trial click
    ''' keeps the original start date.
    ''' </summary>
    Public dteStartDate As Date
    Public TrialEnabled As Boolean
    ''' <summary>
    ''' The date checks below set OnTrial to True even when they end the trial, so TrialEnabled is
    ''' the flag that records expiry.
    ''' </summary>
    Public OnTrial As Boolean
    Public lngTimeLeft As Long = 0
    ''' <summary>
    ''' The date of the latest trial run, which TrialDateFraudCheck compares with today to see
    ''' whether the clock was moved back.
    ''' </summary>
    Public dteLastStart As Date
    ''' <summary>
    ''' Records that the user was already warned once about a moved-back clock; the second detection
    ''' ends the trial.
    ''' </summary>
    Public blnFirstTime As Boolean
    Public blnSecondTime As Boolean
    ''' <summary>
    ''' A single Converter instance that is reused by both the activation path and the trial path.
    ''' </summary>
    Private converterFrm As Converter = New Converter
    Private keyGen As New KeyGenerator

    'For the Disable close button
    Public Const MF_BYPOSITION = &H400
    Public Const MF_REMOVE = &H1000
    Public Const MF_DISABLED = &H2
    Public Declare Function RemoveMenu Lib "user32" (ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As IntPtr
    Public Declare Function GetSystemMenu Lib "user32" (ByVal hWnd As IntPtr, ByVal bRevert As Boolean) As IntPtr
    Public Declare Function GetMenuItemCount Lib "user32" (ByVal hMenu As IntPtr) As Integer
    Public Declare Function DrawMenuBar Lib "user32" (ByVal hwnd As IntPtr) As Boolean


    ''' <summary>
    ''' Removes the last two entries of the window's system menu by position. The last item is
    ''' removed first, so index count-2 still points at the same entry; in the reverse order the
    ''' second call would target an index that no longer exists. DrawMenuBar then repaints the menu.
    ''' </summary>
    Public Sub DisableCloseButton(ByVal hwnd As IntPtr)
        Dim hMenu = GetSystemMenu(hwnd, False)
        Dim menuItemCount = GetMenuItemCount(hMenu)
        RemoveMenu(hMenu, menuItemCount - 1, MF_BYPOSITION Or MF_DISABLED)
        RemoveMenu(hMenu, menuItemCount - 2, MF_BYPOSITION Or MF_DISABLED)
        DrawMenuBar(hwnd)
    End Sub

    Private Sub ActivationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        SetTheme()
        ' GroupTitle is replaced with the localized resource only for non-English UI languages.
        If langCurrently <> "en" Then groupboxActivation.GroupTitle = My.Resources.Activation

        Dim secM As New SecurityManager()
        Dim objSerial As Object = secM.GetSerial()
        ' The result is indexed late-bound, so element 0 is read as the serial string.
        Dim Serial As String = objSerial(0)

        ' Splits the serial with a size of 4. The three boxes take parts 0 to 2, so the serial
        ' must yield at least three parts or the indexing below throws.
        Dim Chunks() As String = StringExtensions.Chunk(Serial, 4)

        txtbox1Serial.Text = Chunks(0).ToString
        txtbox2Serial.Text = Chunks(1).ToString
        txtbox3Serial.Text = Chunks(2).ToString

   


        ' The splash screen stays visible until this form has finished loading.
        Call My.Forms.BHCSplashScreen.Hide()

    End Sub


    ''' <summary>
    ''' Picks one of three named themes by comparing the saved theme name with resource strings; any
    ''' other value falls through to the light-blue default. Each branch styles the group box and
    ''' Quit button, then runs two loops, because Me.Controls lists only direct children and the
    ''' labels and buttons inside groupboxActivation need their own pass.
    ''' </summary>
    Private Sub SetTheme()
        If My.Settings.Theme = My.Resources.BlueWheels Then
            Me.BackgroundImage = My.Resources.bluewheels_activation
            groupboxActivation.ForeColor = Color.White
            groupboxActivation.CustomGroupBoxColor = Color.Black
            groupboxActivation.BorderColor = Color.White
            groupboxActivation.BackgroundColor = Color.Transparent
            btnQuit.BackColor = Color.Black
            btnQuit.ForeColor = Color.White
            btnQuit.GlowColor = Color.SkyBlue
            btnQuit.OuterBorderColor = Color.White
            For Each Control As System.Windows.Forms.Control In Me.Controls
                If TypeOf Control Is Label Then
                    CType(Control, Label).ForeColor = Color.White

                End If
            Next
            For Each Control As System.Windows.Forms.Control In groupboxActivation.Controls
                If TypeOf Control Is Label Then
                    CType(Control, Label).ForeColor = Color.White

                End If
                If TypeOf Control Is GlassButton Then
                    CType(Control, GlassButton).BackColor = Color.Black
                    CType(Control, GlassButton).ForeColor = Color.White
                    CType(Control, GlassButton).GlowColor = Color.SkyBlue
                    CType(Control, GlassButton).OuterBorderColor = Color.White
                End If
            Next
        ElseIf My.Settings.Theme = My.Resources.PinkFlower Then
            Me.BackgroundImage = My.Resources.pinkflowers_activation
            groupboxActivation.ForeColor = Color.White
            groupboxActivation.CustomGroupBoxColor = Color.DarkRed
            groupboxActivation.BorderColor = Color.Gray
            groupboxActivation.BackgroundColor = Color.Transparent

            btnQuit.BackColor = Color.DarkRed
            btnQuit.BackgroundImage = My.Resources.pinkflowers_button_tab
            btnQuit.ForeColor = Color.White
            btnQuit.GlowColor = Color.White
            btnQuit.OuterBorderColor = Color.DarkSlateGray
            For Each Control As System.Windows.Forms.Control In Me.Controls
                If TypeOf Control Is Label Then
                    CType(Control, Label).ForeColor = Color.Crimson
                End If

            Next
            ' This runs after the form-level loop so it overrides the crimson set there; it takes
            ' effect only if the label sits outside groupboxActivation, whose loop runs next.
            lblActivationkey_desc.ForeColor = Color.Black

            For Each Control As System.Windows.Forms.Control In groupboxActivation.Controls
                If TypeOf Control Is Label Then
                    CType(Control, Label).ForeColor = Color.Crimson
                End If
                If TypeOf Control Is GlassButton Then
                    CType(Control, GlassButton).BackColor = Color.DarkRed
                    CType(Control, GlassButton).BackgroundImage = My.Resources.pinkflowers_button_tab
                    CType(Control, GlassButton).ForeColor = Color.White
                    CType(Control, GlassButton).GlowColor = Color.White
                    CType(Control, GlassButton).OuterBorderColor = Color.DarkSlateGray
                End If
            Next
        ElseIf My.Settings.Theme = My.Resources.LightGreen Then
            groupboxActivation.ForeColor = Color.White
            groupboxActivation.CustomGroupBoxColor = Color.DarkSlateGray
            groupboxActivation.BorderColor = Color.Gray
            groupboxActivation.BackgroundColor = Color.Transparent

            btnQuit.BackColor = Color.MediumAquamarine
            btnQuit.ForeColor = Color.Black
            btnQuit.GlowColor = Color.Yellow
            btnQuit.OuterBorderColor = Color.DarkGreen
            For Each Control As System.Windows.Forms.Control In Me.Controls
                If TypeOf Control Is Label Then
                    CType(Control, Label).ForeColor = Color.DarkBlue
                End If

            Next
            For Each Control As System.Windows.Forms.Control In groupboxActivation.Controls
                If TypeOf Control Is Label Then
                    CType(Control, Label).ForeColor = Color.DarkBlue
                End If
                If TypeOf Control Is GlassButton Then
                    CType(Control, GlassButton).BackColor = Color.MediumAquamarine
                    CType(Control, GlassButton).ForeColor = Color.Black
                    CType(Control, GlassButton).GlowColor = Color.Yellow
                    CType(Control, GlassButton).OuterBorderColor = Color.DarkGreen
                End If

            Next

            Me.BackgroundImage = My.Resources.lightgreen_forms
        Else

            ' Unlike the other branches, the default branch leaves the group box's BorderColor and
            ' BackgroundColor at their current values.
            groupboxActivation.ForeColor = Color.White
            groupboxActivation.CustomGroupBoxColor = Color.DarkSlateGray

            btnQuit.BackColor = Color.White
            btnQuit.ForeColor = Color.Black
            btnQuit.GlowColor = Color.Cyan
            btnQuit.OuterBorderColor = Color.Navy
            btnQuit.BackgroundImage = My.Resources.lightblue_button_tab
            For Each Control As System.Windows.Forms.Control In Me.Controls
                If TypeOf Control Is Label Then
                    CType(Control, Label).ForeColor = Color.DarkBlue
                End If

            Next
            For Each Control As System.Windows.Forms.Control In groupboxActivation.Controls
                If TypeOf Control Is Label Then
                    CType(Control, Label).ForeColor = Color.DarkBlue
                End If
                If TypeOf Control Is GlassButton Then
                    CType(Control, GlassButton).BackColor = Color.White
                    CType(Control, GlassButton).ForeColor = Color.Black
                    CType(Control, GlassButton).GlowColor = Color.Cyan
                    CType(Control, GlassButton).OuterBorderColor = Color.Navy
                    CType(Control, GlassButton).BackgroundImage = My.Resources.lightblue_button_tab
                End If
            Next
            Me.BackgroundImage = My.Resources.light_blue_test4
        End If

    End Sub

    ''' <summary>
    ''' Validates the code length, checks the key, and on success saves it and moves to the
    ''' converter. ShowDialog blocks this handler until the converter closes.
    ''' </summary>
    Public Sub btnActivate_Click(sender As Object, e As EventArgs) Handles btnActivate.Click
        Dim secM As New SecurityManager()

        Dim Key As String = CStr(getUserEnteredAuthorizationCode())

        ' Each box accepts at most four characters, so a length of 12 means all three boxes are
        ' full. For example, 4+4+3 characters gives 11 and is rejected before CheckKey is called.
        If Key.Length <> 12 Then
            Call dlgMsgBox.DlgMsgBox_show(My.Resources.EnterValidAuthorizationCode, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If


        Dim objSerial As Object = secM.GetSerial()
        Dim Serial As String = objSerial(0)
        ' Blocks the UI thread for one second before the key is checked.
        Call Thread.Sleep(1000)

        If secM.CheckKey(Key) Then
            My.Settings.convertact = Key   'And save same key in settings so at next startup we check this key and don't bother user
            My.Settings.Save()

            Call Me.Hide()
            ' The converter is activated and its buy button hidden before it is shown, so an
            ' activated user never sees that button.
            Call converterFrm.Activate()
            converterFrm.btnBuynow.Hide()

            Call dlgMsgBox.DlgMsgBox_show(My.Resources.YoursystemisnowsuccessfullyactivatedwithBullsHitConverter, My.Resources.Success, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Call converterFrm.ShowDialog()
        Else
            Call dlgMsgBox.DlgMsgBox_show(My.Resources.ActivationwasunsuccessfulEntervalidActivationKey, My.Resources.strError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If

    End Sub 'btnActivate_Click


    Private Sub ExitSetupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        ' Cancel the setup...
        Call dlgMsgBox.DlgMsgBox_show(My.Resources.AreyousureyouwantQuitApplication, My.Resources.Quit, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, 1)
        If dlgMsgBox.DialogResult = DialogResult.OK Then
            Call FileOperations.endApplication()
        End If

    End Sub

    ''' <summary>
    ''' Starts the trial: it sets and stores the flags and dates, swaps the trial buttons, updates
    ''' the days-left label, writes the start date to the registry, and then runs the trial straight
    ''' away. Any exception is shown in a dialog, and the steps after the failing one are skipped.
    ''' </summary>
    Private Sub StartTrial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartTrial.Click
        Try
            TrialEnabled = True
            OnTrial = True
            My.Settings.TrialEnabled = TrialEnabled
            My.Settings.OnTrial = OnTrial


            ' We aren't first time user, so we must save Date into settings!
            If dteStartDate = Nothing Then
                dteStartDate = Now.Date
                My.Settings.dteStart = dteStartDate
            End If

            ' We are saving last registered start date, so we can prevent for changing date!
            If dteLastStart = Nothing Then
                dteLastStart = Now.Date
                My.Settings.dteLast = dteLastStart
            End If

            btnStartTrial.Hide()
            btnRunTrial.Show()

            UpdateTrialActivationScreen()

            ' The start date is written under HKEY_LOCAL_MACHINE\Software, which needs write
            ' access there. If opening or writing fails, the catch runs before My.Settings.Save,
            ' so the values assigned above are not persisted in this call.
            Dim regKey, subKey As Microsoft.Win32.RegistryKey

            regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software", True)

            subKey = regKey.CreateSubKey("Ixteto\BullsHit Converter\V2.1")
            subKey.SetValue("Value", dteStartDate.Date)


            ' Save the setting values hereby permanently
            My.Settings.Save()

            ' Calls the Run Trial handler directly, so starting a trial opens the converter
            ' without a second click.
            RuntrialButton_Click(Nothing, Nothing)

        Catch ex As Exception
            Call dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Ends the trial when more than 14 days have passed since the start date, or when today is
    ''' earlier than the start date. Only the second case shows a warning. Settings are saved on
    ''' every path, even when nothing changed.
    ''' </summary>
    Public Sub TrialDateCheck_err()
        Try
            ' Whole dates are compared, so a trial started 15 days ago gives DateDiff 15 > 14 and
            ' expires, while day 14 still passes.
            If (DateDiff(DateInterval.Day, dteStartDate.Date, Now.Date) > 14) Then

                TrialEnabled = False
                My.Settings.TrialEnabled = TrialEnabled
                OnTrial = True
                My.Settings.OnTrial = OnTrial
            ElseIf Now.Date < dteStartDate.Date Then
                TrialEnabled = False
                My.Settings.TrialEnabled = TrialEnabled
                OnTrial = True
                My.Settings.OnTrial = OnTrial

                Call dlgMsgBox.DlgMsgBox_show(My.Resources.BullsHitConverterhasdetectedthatyouhavechangedyoursystemdate & vbNewLine & My.Resources.AndthisistheLastWarning, My.Resources.Warning)
            End If

            My.Settings.Save()
        Catch ex As Exception
            Call dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Checks only expiry against the start date; a clock moved before the start date is not
    ''' detected here.
    ''' </summary>
    Public Sub TrialDateCheck()
        Try
            If (DateDiff(DateInterval.Day, dteStartDate, Now) > 14) Then
                TrialEnabled = False
                My.Settings.TrialEnabled = TrialEnabled
            End If

            My.Settings.Save()
        Catch ex As Exception
            Call dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns 14 minus the days elapsed since the start date, stored in lngTimeLeft and converted
    ''' to a String. A trial started four days ago gives 14 - 4 = 10, started today gives 14, and an
    ''' expired trial gives a negative number. On error, the previous lngTimeLeft is returned.
    ''' </summary>
    Public Function TrialDateLeft() As String
        Try
            lngTimeLeft = 14 - DateDiff(DateInterval.Day, dteStartDate.Date, Now.Date)


            Return lngTimeLeft
        Catch ex As Exception
            Call dlgMsgBox.DlgMsgBox_show(ex.ToString)
            Return lngTimeLeft
        End Try
    End Function

    ''' <summary>
    ''' Detects a clock set earlier than the last recorded run. The first detection only warns and
    ''' sets blnFirstTime; any later detection also disables the trial. Nothing happens when today
    ''' is on or after dteLastStart.
    ''' </summary>
    Public Sub TrialDateFraudCheck()
        Try
            If (DateDiff(DateInterval.Day, dteLastStart.Date, Now.Date) < 0) Then
                If Not blnFirstTime Then
                    blnFirstTime = True
                    My.Settings.blnFirst = blnFirstTime
                    Call dlgMsgBox.DlgMsgBox_show(My.Resources.BullsHitConverterhasdetectedthatyouhavechangedyoursystemdate & vbNewLine & My.Resources.AsthisisfirsttimeYouarewarned, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ElseIf blnFirstTime Then

                    TrialEnabled = False
                    My.Settings.TrialEnabled = TrialEnabled

                    OnTrial = True
                    My.Settings.OnTrial = OnTrial
                    Call dlgMsgBox.DlgMsgBox_show(My.Resources.BullsHitConverterhasdetectedthatyouhavechangedyoursystemdate & vbNewLine & My.Resources.AndthisistheLastWarning, My.Resources.Warning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
            My.Settings.Save()
        Catch ex As Exception
            Call dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Has no declared return type; it returns True after the label is updated and False if
    ''' building the text throws.
    ''' </summary>
    Public Function UpdateTrialActivationScreen()
        Try
            TrialUpdateLabel.Text = My.Resources.Youhavegot & " " & TrialDateLeft() & " " & My.Resources.daysleft


        Catch ex As Exception
            Call dlgMsgBox.DlgMsgBox_show(ex.ToString)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Records today as the last start date, which the next TrialDateFraudCheck compares against,
    ''' then hides this form and shows the converter modally. The days left are added to the
    ''' converter's title text.
    ''' </summary>
    Private Sub RuntrialButton_Click(sender As Object, e As EventArgs) Handles btnRunTrial.Click
        My.Settings.dteLast = Now.Date
        My.Settings.Save()
        Me.Hide()
        Call converterFrm.Activate()
        Try
            dteLastStart = Now.Date
            My.Settings.dteLast = dteLastStart

            ' Save the setting values hereby permanently
            My.Settings.Save()


            converterFrm.Text = converterFrm.Text & " - " & TrialDateLeft() & " " & My.Resources.daysleft


            Call converterFrm.ShowDialog()
        Catch ex As Exception
            Call dlgMsgBox.DlgMsgBox_show(ex.ToString)
        End Try
    End Sub

    Public Sub BuynowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuyNow.Click
        ' Passes the purchase link to the xdg-open command.
        System.Diagnostics.Process.Start("xdg-open", StringExtensions.buynowSitelink)
    End Sub

    ''' <summary>
    ''' When a box reaches four characters, focus moves to the next box, and after the third box it
    ''' moves to the Activate button, so the code can be typed in one run.
    ''' </summary>
    Public Sub authorizationTxt1_TextChanged(sender As Object, e As EventArgs) Handles txtbox1Authorization.TextChanged
        txtbox1Authorization.MaxLength = 4
        If Len(txtbox1Authorization.Text) = 4 Then txtbox2Authorization.Focus()
    End Sub
    Public Sub authorizationTxt2_TextChanged(sender As Object, e As EventArgs) Handles txtbox2Authorization.TextChanged
        txtbox2Authorization.MaxLength = 4
        If Len(txtbox2Authorization.Text) = 4 Then txtbox3Authorization.Focus()
    End Sub
    Public Sub authorizationTxt3_TextChanged(sender As Object, e As EventArgs) Handles txtbox3Authorization.TextChanged
        txtbox3Authorization.MaxLength = 4
        If Len(txtbox3Authorization.Text) = 4 Then btnActivate.Focus()
    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns Object; btnActivate_Click converts the result
    ''' with CStr. The three boxes are joined in order with no separator.
    ''' </summary>
    Public Function getUserEnteredAuthorizationCode()
        Dim Key As String = txtbox1Authorization.Text & txtbox2Authorization.Text & txtbox3Authorization.Text
        Return Key
    End Function


    ''' <summary>
    ''' Asks for confirmation on every close request and cancels the close unless the dialog's
    ''' result is OK. Hiding the form with Me.Hide does not pass through this handler.
    ''' </summary>
    Private Sub ActivationForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing


        Call dlgMsgBox.DlgMsgBox_show(My.Resources.AreyousureyouwantQuitApplication, My.Resources.Quit, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, 1)
        If dlgMsgBox.DialogResult <> DialogResult.OK Then
            e.Cancel = True
        End If


    End Sub
End Class
