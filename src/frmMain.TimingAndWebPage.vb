' Five menu handlers pick a parse timing of 100, 150, 200, 250 or 300, store it in the shared
' field gintParseTiming, tick only the chosen item among the five, and save it to user settings.
' NavigateWebURL opens a URL either with a named browser executable or through the system's
' default handler.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Media
Imports Microsoft

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Manual Timing"

    ''' <summary>
    ''' Each timing handler follows the same pattern: it sets the shared value, checks its own item,
    ''' unchecks the other four so they act as a radio group, and then persists the choice.
    ''' </summary>
    Private Sub mnuReadWriteTimingOneHundred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReadWriteTimingOneHundred.Click
        gintParseTiming = 100
        Me.mnuReadWriteTimingOneHundred.Checked = True
        Me.mnuReadWriteTimingOneFifty.Checked = False
        Me.mnuReadWriteTimingTwoHundred.Checked = False
        Me.mnuReadWriteTimingTwoFifty.Checked = False
        Me.mnuReadWriteTimingThreeHundred.Checked = False
        ' Writing to My.Settings and calling Save keeps the choice after the application closes,
        ' not just for the current session.
        My.Settings.ParseTiming = 100
        My.Settings.Save()
    End Sub

    Private Sub mnuReadWriteTimingOneFifty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReadWriteTimingOneFifty.Click
        gintParseTiming = 150
        Me.mnuReadWriteTimingOneHundred.Checked = False
        Me.mnuReadWriteTimingOneFifty.Checked = True
        Me.mnuReadWriteTimingTwoHundred.Checked = False
        Me.mnuReadWriteTimingTwoFifty.Checked = False
        Me.mnuReadWriteTimingThreeHundred.Checked = False
        My.Settings.ParseTiming = 150
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Choosing 200 here sets gintParseTiming to 200 and leaves only this item ticked.
    ''' </summary>
    Private Sub mnuReadWriteTimingTwoHundred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReadWriteTimingTwoHundred.Click
        gintParseTiming = 200
        Me.mnuReadWriteTimingOneHundred.Checked = False
        Me.mnuReadWriteTimingOneFifty.Checked = False
        Me.mnuReadWriteTimingTwoHundred.Checked = True
        Me.mnuReadWriteTimingTwoFifty.Checked = False
        Me.mnuReadWriteTimingThreeHundred.Checked = False
        My.Settings.ParseTiming = 200
        My.Settings.Save()
    End Sub

    Private Sub mnuReadWriteTimingTwoFifty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReadWriteTimingTwoFifty.Click
        gintParseTiming = 250
        Me.mnuReadWriteTimingOneHundred.Checked = False
        Me.mnuReadWriteTimingOneFifty.Checked = False
        Me.mnuReadWriteTimingTwoHundred.Checked = False
        Me.mnuReadWriteTimingTwoFifty.Checked = True
        Me.mnuReadWriteTimingThreeHundred.Checked = False
        My.Settings.ParseTiming = 250
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' At 300, this is the largest timing offered by the menu.
    ''' </summary>
    Private Sub mnuReadWriteTimingThreeHundred_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReadWriteTimingThreeHundred.Click
        gintParseTiming = 300
        Me.mnuReadWriteTimingOneHundred.Checked = False
        Me.mnuReadWriteTimingOneFifty.Checked = False
        Me.mnuReadWriteTimingTwoHundred.Checked = False
        Me.mnuReadWriteTimingTwoFifty.Checked = False
        Me.mnuReadWriteTimingThreeHundred.Checked = True
        My.Settings.ParseTiming = 300
        My.Settings.Save()
    End Sub

#End Region

#Region "Global Functions"

    ''' <summary>
    ''' The browser argument is treated as a program to start, with the URL passed as its argument.
    ''' </summary>
    Private Sub NavigateWebURL(ByVal URL As String, Optional ByVal browser As String = "default")
        If browser <> "default" Then
            Try
                Process.Start(browser, URL)
            Catch ex As Exception
                ' If the named browser cannot be started, the URL is opened through the default
                ' handler instead.
                Process.Start(URL)
            End Try
        Else
            ' Passing only the URL lets the shell open it with the registered default application.
            Process.Start(URL)
        End If
    End Sub

#End Region

End Class
