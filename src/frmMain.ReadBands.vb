' Reads each band's auto-mode data, as the progress titles call it, into the form's numbered combo
' boxes, with one button handler per band. Each handler shows frmProgress and calls
' ToggleAutoMode. It clears the band's existing entries when the first combo box holds text, then
' works through the band's entries in a fixed order. For each entry it writes an AS command string
' into the shared field gstrAsCmd, calls the band's parse routine and then the matching numbered
' populate routine, and advances the progress bar. It ends by repainting, calling SetAutoModeOn
' and disposing frmProgress, all synchronously on the UI thread.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Threading

Partial Public Class frmMain
    Inherits Form

#Region "Read and Write Setting buttons"
    '   Populates and activates the HF band 
    Private Sub btnReadHf_Click(sender As Object, e As EventArgs) Handles btnReadHf.Click
        ' Start Progress routine

        frmProgress.Text = "Reading HF Band Auto Mode data..."

        frmProgress.Visible = True
        ' Only the HF handler resets the bar to 0 and calls btnConnect_Click before
        ' ToggleAutoMode. The VHF, UHF and GHz handlers go straight to ToggleAutoMode and rely on
        ' their first step to set the bar.
        frmProgress.pbarProgress.Value = 0
        frmProgress.Refresh()
        btnConnect_Click(sender, e)

        ' Run initial set up

        ToggleAutoMode(sender, e)
        frmProgress.pbarProgress.Value = 1

        ' Clearing is decided by the first combo box alone. If cboHf01 is empty, ClearAllHf is
        ' skipped even when later HF boxes still hold values from a previous read.
        If cboHf01.Text <> "" Then ClearAllHf(sender, e)

        ' The HF block has 29 steps, and each command number maps to the populate routine one
        ' higher: AS000 goes to PopulateHf01 and AS028 to PopulateHf29. The bar rises by 3 per
        ' step, so AS0nn ends at 3×(nn+1): AS027 gives 84, and the last step jumps to 90.
        gstrAsCmd = "AS000;"
        ' The order within a step matters. gstrAsCmd is assigned first, then parse, then populate.
        ' Moving a populate call ahead of its parse, or changing the command without its populate
        ' number, would pair a control with a different entry.
        ParseHfPoints(sender, e)
        PopulateHf01(sender, e)
        frmProgress.pbarProgress.Value = 3

        gstrAsCmd = "AS001;"
        ParseHfPoints(sender, e)
        PopulateHf02(sender, e)
        frmProgress.pbarProgress.Value = 6

        gstrAsCmd = "AS002;"
        ParseHfPoints(sender, e)
        PopulateHf03(sender, e)
        frmProgress.pbarProgress.Value = 9
        gstrAsCmd = "AS003;"
        ParseHfPoints(sender, e)
        PopulateHf04(sender, e)
        frmProgress.pbarProgress.Value = 12

        gstrAsCmd = "AS004;"
        ParseHfPoints(sender, e)
        PopulateHf05(sender, e)
        frmProgress.pbarProgress.Value = 15

        gstrAsCmd = "AS005;"
        ParseHfPoints(sender, e)
        PopulateHf06(sender, e)
        frmProgress.pbarProgress.Value = 18

        gstrAsCmd = "AS006;"
        ParseHfPoints(sender, e)
        PopulateHf07(sender, e)
        frmProgress.pbarProgress.Value = 21

        gstrAsCmd = "AS007;"
        ParseHfPoints(sender, e)
        PopulateHf08(sender, e)
        frmProgress.pbarProgress.Value = 24

        gstrAsCmd = "AS008;"
        ParseHfPoints(sender, e)
        PopulateHf09(sender, e)
        frmProgress.pbarProgress.Value = 27

        gstrAsCmd = "AS009;"
        ParseHfPoints(sender, e)
        PopulateHf10(sender, e)
        frmProgress.pbarProgress.Value = 30

        gstrAsCmd = "AS010;"
        ParseHfPoints(sender, e)
        PopulateHf11(sender, e)
        frmProgress.pbarProgress.Value = 33

        gstrAsCmd = "AS011;"
        ParseHfPoints(sender, e)
        PopulateHf12(sender, e)
        frmProgress.pbarProgress.Value = 36

        gstrAsCmd = "AS012;"
        ParseHfPoints(sender, e)
        PopulateHf13(sender, e)
        frmProgress.pbarProgress.Value = 39

        gstrAsCmd = "AS013;"
        ParseHfPoints(sender, e)
        PopulateHf14(sender, e)
        frmProgress.pbarProgress.Value = 42

        gstrAsCmd = "AS014;"
        ParseHfPoints(sender, e)
        PopulateHf15(sender, e)
        frmProgress.pbarProgress.Value = 45
        ' The handler runs on the UI thread, so the form is not repainted until the handler
        ' returns. This explicit Refresh redraws the main form partway through so the boxes filled
        ' so far become visible.
        Refresh()

        gstrAsCmd = "AS015;"
        ParseHfPoints(sender, e)
        PopulateHf16(sender, e)
        frmProgress.pbarProgress.Value = 48

        gstrAsCmd = "AS016;"
        ParseHfPoints(sender, e)
        PopulateHf17(sender, e)
        frmProgress.pbarProgress.Value = 51

        gstrAsCmd = "AS017;"
        ParseHfPoints(sender, e)
        PopulateHf18(sender, e)
        frmProgress.pbarProgress.Value = 54

        gstrAsCmd = "AS018;"
        ParseHfPoints(sender, e)
        PopulateHf19(sender, e)
        frmProgress.pbarProgress.Value = 57

        gstrAsCmd = "AS019;"
        ParseHfPoints(sender, e)
        PopulateHf20(sender, e)
        frmProgress.pbarProgress.Value = 60

        gstrAsCmd = "AS020;"
        ParseHfPoints(sender, e)
        PopulateHf21(sender, e)
        frmProgress.pbarProgress.Value = 63

        gstrAsCmd = "AS021;"
        ParseHfPoints(sender, e)
        PopulateHf22(sender, e)
        frmProgress.pbarProgress.Value = 66

        gstrAsCmd = "AS022;"
        ParseHfPoints(sender, e)
        PopulateHf23(sender, e)
        frmProgress.pbarProgress.Value = 69

        gstrAsCmd = "AS023;"
        ParseHfPoints(sender, e)
        PopulateHf24(sender, e)
        frmProgress.pbarProgress.Value = 72

        gstrAsCmd = "AS024;"
        ParseHfPoints(sender, e)
        PopulateHf25(sender, e)
        'I does seem like the proper time delay is necessary to keep the 
        'TS-2000 from going off-line
        Thread.Sleep(100)
        frmProgress.pbarProgress.Value = 75

        gstrAsCmd = "AS025;"
        ParseHfPoints(sender, e)
        PopulateHf26(sender, e)
        frmProgress.pbarProgress.Value = 78

        gstrAsCmd = "AS026;"
        ParseHfPoints(sender, e)
        PopulateHf27(sender, e)
        frmProgress.pbarProgress.Value = 81

        gstrAsCmd = "AS027;"
        ParseHfPoints(sender, e)
        ' This step has an extra pause between parse and populate, so with the pause after it, the
        ' AS027 step waits 200 ms in total. Each Sleep also freezes the UI for its duration.
        Thread.Sleep(100)
        PopulateHf28(sender, e)
        ' This pause is necessary to keep the 
        'TS-2000 from going off-line
        Thread.Sleep(100)
        frmProgress.pbarProgress.Value = 84

        gstrAsCmd = "AS028;"
        ParseHfPoints(sender, e)
        PopulateHf29(sender, e)
        frmProgress.pbarProgress.Value = 90

        ' The main form is redrawn once more so all populated boxes show before auto mode is
        ' switched back and the progress form goes away.
        Refresh()
        ' Finish by toggling Auto mode back on
        SetAutoModeOn(sender, e)
        ' No Try/Finally surrounds these steps. If any earlier call throws, SetAutoModeOn and the
        ' Dispose below are never reached, and frmProgress stays visible.
        frmProgress.pbarProgress.Value = 100
        ' Finish Progress routine
        frmProgress.Dispose()

    End Sub

    ''' <summary>
    ''' The VHF handler has the same shape as the HF one but with nine entries and no connect call
    ''' or sleeps. Its commands use the AS1 prefix.
    ''' </summary>
    Private Sub btnReadVhf_Click(sender As Object, e As EventArgs) Handles btnReadVhf.Click
        ' Start Progress routine

        frmProgress.Text = "Reading VHF Band Auto Mode data..."

        frmProgress.Visible = True

        frmProgress.Refresh()

        ToggleAutoMode(sender, e)

        ' Here the clear check runs before the bar is set to 5, whereas the UHF and GHz handlers
        ' set 5 first. The bar reaches the same value either way.
        If cboVhf01.Text <> "" Then ClearAllVhf(sender, e)
        frmProgress.pbarProgress.Value = 5

        ' Nine steps map AS100 through AS108 to PopulateVhf01 through PopulateVhf09. The bar rises
        ' by 10 per step, from 10 after AS100 to 90 after AS108.
        gstrAsCmd = "AS100;"
        ParseVhfPoints(sender, e)
        PopulateVhf01(sender, e)
        frmProgress.pbarProgress.Value = 10

        gstrAsCmd = "AS101;"
        ParseVhfPoints(sender, e)
        PopulateVhf02(sender, e)
        frmProgress.pbarProgress.Value = 20

        gstrAsCmd = "AS102;"
        ParseVhfPoints(sender, e)
        PopulateVhf03(sender, e)
        frmProgress.pbarProgress.Value = 30

        gstrAsCmd = "AS103;"
        ParseVhfPoints(sender, e)
        PopulateVhf04(sender, e)
        frmProgress.pbarProgress.Value = 40

        gstrAsCmd = "AS104;"
        ParseVhfPoints(sender, e)
        PopulateVhf05(sender, e)
        frmProgress.pbarProgress.Value = 50

        gstrAsCmd = "AS105;"
        ParseVhfPoints(sender, e)
        PopulateVhf06(sender, e)
        frmProgress.pbarProgress.Value = 60

        gstrAsCmd = "AS106;"
        ParseVhfPoints(sender, e)
        PopulateVhf07(sender, e)
        frmProgress.pbarProgress.Value = 70

        gstrAsCmd = "AS107;"
        ParseVhfPoints(sender, e)
        PopulateVhf08(sender, e)
        frmProgress.pbarProgress.Value = 80

        gstrAsCmd = "AS108;"
        ParseVhfPoints(sender, e)
        PopulateVhf09(sender, e)
        frmProgress.pbarProgress.Value = 90

        ' The main form is repainted before the closing calls, as in the HF handler.
        Refresh()
        ' Finish by toggling Auto mode back on
        SetAutoModeOn(sender, e)
        frmProgress.pbarProgress.Value = 100
        ' Finish Progress routine
        frmProgress.Dispose()
    End Sub


    ''' <summary>
    ''' The UHF handler differs from the VHF one only in the AS2 command prefix, the Uhf parse,
    ''' clear and populate routines, and the position of the 5% update.
    ''' </summary>
    Private Sub btnReadUhf_Click(sender As Object, e As EventArgs) Handles btnReadUhf.Click
        ' Start Progress routine

        frmProgress.Text = "Reading UHF Band Auto Mode data..."

        frmProgress.Visible = True

        frmProgress.Refresh()

        ToggleAutoMode(sender, e)        ' Run initial set up
        frmProgress.pbarProgress.Value = 5 'Clear any existing data

        If cboUhf01.Text <> "" Then ClearAllUhf(sender, e)


        ' AS200 through AS208 map to PopulateUhf01 through PopulateUhf09. The bar follows the same
        ' 10 to 90 sequence as VHF.
        gstrAsCmd = "AS200;"
        ParseUhfPoints(sender, e)
        PopulateUhf01(sender, e)
        frmProgress.pbarProgress.Value = 10

        gstrAsCmd = "AS201;"
        ParseUhfPoints(sender, e)
        PopulateUhf02(sender, e)
        frmProgress.pbarProgress.Value = 20

        gstrAsCmd = "AS202;"
        ParseUhfPoints(sender, e)
        PopulateUhf03(sender, e)
        frmProgress.pbarProgress.Value = 30

        gstrAsCmd = "AS203;"
        ParseUhfPoints(sender, e)
        PopulateUhf04(sender, e)
        frmProgress.pbarProgress.Value = 40

        gstrAsCmd = "AS204;"
        ParseUhfPoints(sender, e)
        PopulateUhf05(sender, e)
        frmProgress.pbarProgress.Value = 50


        gstrAsCmd = "AS205;"
        ParseUhfPoints(sender, e)
        PopulateUhf06(sender, e)
        frmProgress.pbarProgress.Value = 60

        gstrAsCmd = "AS206;"
        ParseUhfPoints(sender, e)
        PopulateUhf07(sender, e)
        frmProgress.pbarProgress.Value = 70

        gstrAsCmd = "AS207;"
        ParseUhfPoints(sender, e)
        PopulateUhf08(sender, e)
        frmProgress.pbarProgress.Value = 80

        gstrAsCmd = "AS208;"
        ParseUhfPoints(sender, e)
        PopulateUhf09(sender, e)
        frmProgress.pbarProgress.Value = 90

        ' The final repaint is followed by the closing calls; as with every band, an exception
        ' before this point skips them.
        Refresh()
        ' Finish by toggling Auto mode back on
        SetAutoModeOn(sender, e)
        frmProgress.pbarProgress.Value = 100
        ' Finish Progress routine
        frmProgress.Dispose()
    End Sub


    ''' <summary>
    ''' The 1.2 GHz handler has no "Auto Mode" in its progress title but runs the same sequence as
    ''' UHF, using the AS3 prefix and the Ghz routines.
    ''' </summary>
    Private Sub btnReadGhz_Click(sender As Object, e As EventArgs) Handles btnReadGhz.Click
        ' Start Progress routine

        frmProgress.Text = "Reading 1.2 GHz Band data..."

        frmProgress.Visible = True

        frmProgress.Refresh()

        ToggleAutoMode(sender, e)        ' Run initial set up

        frmProgress.pbarProgress.Value = 5 'Clear any existing data
        If cboGhz01.Text <> "" Then ClearAllGhz(sender, e)

        ' AS300 through AS308 map to PopulateGhz01 through PopulateGhz09. The bar rises by 10 per
        ' step, reaching 90 after the ninth entry.
        gstrAsCmd = "AS300;"
        ParseGhzPoints(sender, e)
        PopulateGhz01(sender, e)
        frmProgress.pbarProgress.Value = 10

        gstrAsCmd = "AS301;"
        ParseGhzPoints(sender, e)
        PopulateGhz02(sender, e)
        frmProgress.pbarProgress.Value = 20

        gstrAsCmd = "AS302;"
        ParseGhzPoints(sender, e)
        PopulateGhz03(sender, e)
        frmProgress.pbarProgress.Value = 30

        gstrAsCmd = "AS303;"
        ParseGhzPoints(sender, e)
        PopulateGhz04(sender, e)
        frmProgress.pbarProgress.Value = 40

        gstrAsCmd = "AS304;"
        ParseGhzPoints(sender, e)
        PopulateGhz05(sender, e)
        frmProgress.pbarProgress.Value = 50


        gstrAsCmd = "AS305;"
        ParseGhzPoints(sender, e)
        PopulateGhz06(sender, e)
        frmProgress.pbarProgress.Value = 60

        gstrAsCmd = "AS306;"
        ParseGhzPoints(sender, e)
        PopulateGhz07(sender, e)
        frmProgress.pbarProgress.Value = 70

        gstrAsCmd = "AS307;"
        ParseGhzPoints(sender, e)
        PopulateGhz08(sender, e)
        frmProgress.pbarProgress.Value = 80

        gstrAsCmd = "AS308;"
        ParseGhzPoints(sender, e)
        PopulateGhz09(sender, e)
        frmProgress.pbarProgress.Value = 90

        ' The main form is repainted once all nine GHz boxes are filled. After this, SetAutoModeOn
        ' runs and the progress form is disposed.
        Refresh()
        ' Finish by toggling Auto mode back on
        SetAutoModeOn(sender, e)
        frmProgress.pbarProgress.Value = 100
        ' Finish Progress routine
        frmProgress.Dispose()
    End Sub


#End Region

End Class
