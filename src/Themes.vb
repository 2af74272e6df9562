''' <summary>
''' Recolors the main form's buttons and several other forms according to the theme name stored in
''' the application settings. It reads the theme name once per `If` test and handles just two names,
''' "Metro" and "Nano". Each of these has its own block that paints the same set of controls with
''' its own palette and then saves the settings. Any other theme name leaves every color unchanged
''' and saves nothing. Adding a control or a theme means editing both blocks so the two palettes
''' keep covering the same controls.
''' </summary>
Module Themes

    ''' <summary>
    ''' The two `If` blocks are independent rather than `ElseIf`, but the setting cannot equal both
    ''' names, so at most one block runs per call.
    ''' </summary>
    Sub Themes_Selector()
        ' Metro palette: form background LightSkyBlue, first group of buttons LightSlateGray,
        ' second group Silver.
        If My.Settings.Theme = "Metro" Then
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

            ' The second group of buttons gets the lighter Silver color, so it stands apart from
            ' the LightSlateGray group above.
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


            ' The other forms are given the main form's background color so every window matches;
            ' these references use Visual Basic default form instances.
            Developers.BackColor = Color.LightSkyBlue
            error1.BackColor = Color.LightSkyBlue
            guide.BackColor = Color.LightSkyBlue
            Settings.BackColor = Color.LightSkyBlue
            Version_Available.BackColor = Color.LightSkyBlue
            ' Saving is reached only when a theme name matched, so an unrecognized theme never
            ' triggers a save here.
            My.Settings.Save()
        End If

        ' Nano colors the same controls as Metro, using YellowGreen, CornflowerBlue and
        ' LightSteelBlue in the same roles.
        If My.Settings.Theme = "Nano" Then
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

            ' The secondary forms again copy the main form's background color.
            Developers.BackColor = Color.YellowGreen
            error1.BackColor = Color.YellowGreen
            guide.BackColor = Color.YellowGreen
            Settings.BackColor = Color.YellowGreen
            Version_Available.BackColor = Color.YellowGreen
            ' Same save as in the Metro block, reached only when the theme is "Nano".
            My.Settings.Save()
        End If
    End Sub

End Module
