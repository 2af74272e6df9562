''' <summary>
''' Opens Settings from Main and drives its controls inside Ui.Closes, because the dialog is modal
''' and Press returns only once it is closed. The tests check what the save buttons store in
''' MySettings and how open windows react. Setting MyProject.Forms.Settings to Nothing throws away
''' the default dialog, so the next one is built anew and reads the current settings when it loads.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub SavingNanoRecoloursAtOnceAndAtTheNextStart()
        Ui.Run(Sub()
                   ' Starting from Metro makes a change to Nano's colours visible.
                   MySettings.Default.Theme = "Metro"
                   Dim Window = Ui.NewMain()
                   Dim SettingsColour As Color
                   Ui.Closes("Settings", Sub() Ui.Press(Window, "Settings"),
                             Sub(Dialog)
                                 Dim Form = CType(Dialog, Settings)
                                 ' The theme choices sit on the Design tab, which Button4 saves.
                                 Form.Main_Settings_Tab.SelectedTab = Form.Design_Tab
                                 Form.Theme_Nano.Checked = True
                                 Form.Button4.PerformClick()
                                 ' Read before the dialog closes, to show that the dialog
                                 ' recolours itself at once.
                                 SettingsColour = Form.BackColor
                             End Sub)
                   Assert.Equal("Nano", MySettings.Default.Theme)
                   Assert.Equal(Color.YellowGreen, SettingsColour)
                   ' The already open window is recoloured on save, and a new Main gets Nano from
                   ' the stored setting on its Load.
                   For Each Shown In {Window, Ui.NewMain()}
                       Assert.Equal(Color.YellowGreen, Shown.BackColor)
                       Assert.Equal(Color.CornflowerBlue, Shown.Button_Zarez.BackColor)
                       Assert.Equal(Color.LightSteelBlue, Shown.Button10.BackColor)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedNopeIsStoredAndCheckedWhenTheWindowOpensAgain()
        Ui.Run(Sub()
                   Dim Window = Ui.NewMain()
                   MySettings.Default.Startup_Update_Check = "Yes"
                   MyProject.Forms.Settings = Nothing
                   Dim Noticed As Boolean
                   Ui.Closes("Settings", Sub() Ui.Press(Window, "Settings"),
                             Sub(Dialog)
                                 Dim Form = CType(Dialog, Settings)
                                 Form.Startup_Update_Check_No.Checked = True
                                 ' Button3 saves the update choice and is expected to show a
                                 ' message box titled Notice, which blocks until Closes shuts it.
                                 Noticed = Ui.Closes("Notice", Sub() Form.Button3.PerformClick())
                             End Sub)
                   Assert.True(Noticed)
                   ' Reload rereads the stored file, so the check proves the value was saved, not
                   ' only set in memory.
                   MySettings.Default.Reload()
                   Assert.Equal("No", MySettings.Default.Startup_Update_Check)

                   MyProject.Forms.Settings = Nothing
                   Dim NopeChecked As Boolean
                   ' A fresh dialog must show the stored No as checked.
                   Ui.Closes("Settings", Sub() Ui.Press(Window, "Settings"), Sub(Dialog) NopeChecked = CType(Dialog, Settings).Startup_Update_Check_No.Checked)
                   Assert.True(NopeChecked)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWithNothingCheckedStoresNothingAndShowsNoNotice()
        Ui.Run(Sub()
                   Dim Window = Ui.NewMain()
                   ' Values matching no option leave every radio button unchecked.
                   MySettings.Default.Startup_Update_Check = "Maybe"
                   MySettings.Default.Theme = "Plain"
                   MyProject.Forms.Settings = Nothing
                   ' Starts True, so False afterwards proves no Notice appeared.
                   Dim Noticed As Boolean = True
                   Ui.Closes("Settings", Sub() Ui.Press(Window, "Settings"),
                             Sub(Dialog)
                                 Dim Form = CType(Dialog, Settings)
                                 Noticed = Ui.Closes("Notice", Sub() Form.Button3.PerformClick())
                                 Form.Main_Settings_Tab.SelectedTab = Form.Design_Tab
                                 Form.Button4.PerformClick()
                             End Sub)
                   Assert.False(Noticed)
                   ' Both stored values survive saves made with nothing checked.
                   Assert.Equal("Maybe", MySettings.Default.Startup_Update_Check)
                   Assert.Equal("Plain", MySettings.Default.Theme)
               End Sub)
    End Sub
End Class
