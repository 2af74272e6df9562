''' <summary>
''' Lets the user choose whether to check for updates at startup and which colour theme to use,
''' storing both choices as strings in My.Settings. On load the form reads the stored strings and
''' checks the matching radio buttons. The two button handlers work the other way, reading the radio
''' buttons and writing the strings. The theme handler also recolours Main and several other forms
''' through their default instances, so all of them share one palette. The literals "Yes", "No",
''' "Metro" and "Nano" tie the handlers to the load code, so renaming one means changing it in both
''' places.
''' </summary>
Public Class Settings
    ''' <summary>
    ''' Writes and persists the startup update choice. Each radio button is tested on its own, so if
    ''' neither is checked nothing is saved and no notice appears.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If Startup_Update_Check_Yes.Checked = True Then
            My.Settings.Startup_Update_Check = "Yes"
            My.Settings.Save()
            MessageBox.Show("Settings in this tab saved!", "Notice", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        If Startup_Update_Check_No.Checked = True Then
            My.Settings.Startup_Update_Check = "No"
            My.Settings.Save()
            MessageBox.Show("Settings in this tab saved!", "Notice", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Applies the theme whose radio button is checked and records its name in My.Settings.Theme.
    ''' If neither is checked, no colour or setting changes.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If Theme_Metro.Checked = True Then
            My.Settings.Theme = "Metro"
            ' Main's background, its first group of buttons and its second group each get their
            ' own colour. The Nano branch below repeats the same controls with other colours, so a
            ' button added to Main must be added to both branches to be themed.
            Main.BackColor = Color.LightSkyBlue
            Main.Button22.BackColor = Color.LightSlateGray
            Main.Button17.BackColor = Color.LightSlateGray
            Main.Button18.BackColor = Color.LightSlateGray
            Main.Button19.BackColor = Color.LightSlateGray
            Main.Button20.BackColor = Color.LightSlateGray
            Main.Button11.BackColor = Color.LightSlateGray
            Main.Button23.BackColor = Color.LightSlateGray
            Main.Button13.BackColor = Color.LightSlateGray
            Main.Button14.BackColor = Color.LightSlateGray
            Main.Button24.BackColor = Color.LightSlateGray
            Main.Button15.BackColor = Color.LightSlateGray
            Main.Button25.BackColor = Color.LightSlateGray
            Main.Button16.BackColor = Color.LightSlateGray
            Main.Button26.BackColor = Color.LightSlateGray
            Main.Button27.BackColor = Color.LightSlateGray
            Main.Button12.BackColor = Color.LightSlateGray
            Main.Button_Zarez.BackColor = Color.LightSlateGray

            Main.Button7.BackColor = Color.Silver
            Main.Button8.BackColor = Color.Silver
            Main.Button9.BackColor = Color.Silver
            Main.Button6.BackColor = Color.Silver
            Main.Button5.BackColor = Color.Silver
            Main.Button5.BackColor = Color.Silver
            Main.Button4.BackColor = Color.Silver
            Main.Button3.BackColor = Color.Silver
            Main.Button2.BackColor = Color.Silver
            Main.Button1.BackColor = Color.Silver
            Main.Button10.BackColor = Color.Silver

            ' The other forms and this settings form take the same background as Main, so every
            ' themed window matches.
            Developers.BackColor = Color.LightSkyBlue
            error1.BackColor = Color.LightSkyBlue
            guide.BackColor = Color.LightSkyBlue
            Me.BackColor = Color.LightSkyBlue
            Version_Available.BackColor = Color.LightSkyBlue
        End If

        If Theme_Nano.Checked = True Then
            My.Settings.Theme = "Nano"
            Main.BackColor = Color.YellowGreen
            Main.Button22.BackColor = Color.CornflowerBlue
            Main.Button17.BackColor = Color.CornflowerBlue
            Main.Button18.BackColor = Color.CornflowerBlue
            Main.Button19.BackColor = Color.CornflowerBlue
            Main.Button20.BackColor = Color.CornflowerBlue
            Main.Button11.BackColor = Color.CornflowerBlue
            Main.Button23.BackColor = Color.CornflowerBlue
            Main.Button13.BackColor = Color.CornflowerBlue
            Main.Button14.BackColor = Color.CornflowerBlue
            Main.Button24.BackColor = Color.CornflowerBlue
            Main.Button15.BackColor = Color.CornflowerBlue
            Main.Button25.BackColor = Color.CornflowerBlue
            Main.Button16.BackColor = Color.CornflowerBlue
            Main.Button26.BackColor = Color.CornflowerBlue
            Main.Button27.BackColor = Color.CornflowerBlue
            Main.Button12.BackColor = Color.CornflowerBlue
            Main.Button_Zarez.BackColor = Color.CornflowerBlue

            Main.Button7.BackColor = Color.LightSteelBlue
            Main.Button8.BackColor = Color.LightSteelBlue
            Main.Button9.BackColor = Color.LightSteelBlue
            Main.Button6.BackColor = Color.LightSteelBlue
            Main.Button5.BackColor = Color.LightSteelBlue
            Main.Button5.BackColor = Color.LightSteelBlue
            Main.Button4.BackColor = Color.LightSteelBlue
            Main.Button3.BackColor = Color.LightSteelBlue
            Main.Button2.BackColor = Color.LightSteelBlue
            Main.Button1.BackColor = Color.LightSteelBlue
            Main.Button10.BackColor = Color.LightSteelBlue

            Developers.BackColor = Color.YellowGreen
            error1.BackColor = Color.YellowGreen
            guide.BackColor = Color.YellowGreen
            Me.BackColor = Color.YellowGreen
            Version_Available.BackColor = Color.YellowGreen

        End If
    End Sub
    ''' <summary>
    ''' Only sets Checked to True when a stored string exactly equals a known literal. A stored
    ''' value matching neither literal leaves that radio pair as the designer set it, and then the
    ''' save handlers may find nothing checked.
    ''' </summary>
    Private Sub Settings_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If My.Settings.Theme = "Metro" Then
            Theme_Metro.Checked = True
        End If
        If My.Settings.Theme = "Nano" Then
            Theme_Nano.Checked = True
        End If
        ' The update-check pair follows the same rule, and its literals must match the ones
        ' written by the save handler above.
        If My.Settings.Startup_Update_Check = "Yes" Then
            Startup_Update_Check_Yes.Checked = True
        End If
        If My.Settings.Startup_Update_Check = "No" Then
            Startup_Update_Check_No.Checked = True
        End If
    End Sub
End Class
