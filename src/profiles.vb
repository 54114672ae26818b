Imports System.IO
''' <summary>
''' A form that starts doom3.exe with one of four profile folders as the fs_game directory, either
''' windowed or fullscreen.
''' </summary>
Public Class profiles
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the r_fullscreen argument with its leading space: a checked box gives 0 (windowed) and
    ''' an unchecked box gives 1. It is Nothing until first assigned, and Nothing joins a string as
    ''' empty text.
    ''' </summary>
    Private wnmode As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub pf1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pf1.Click
        ' The box is read again here so the argument matches its state at click time. An
        ' Indeterminate state matches neither line and keeps the previous value.
        If checkbox1.CheckState = CheckState.Checked Then wnmode = " +set r_fullscreen 0"
        If checkbox1.CheckState = CheckState.Unchecked Then wnmode = " +set r_fullscreen 1"
        ' The relative path is resolved against the current working directory, so the game must be
        ' in the folder the launcher runs from.
        If System.IO.File.Exists("doom3.exe") Then
            ' With the box checked, this runs doom3.exe with "+set fs_game profiles\player1 +set
            ' r_fullscreen 0".
            Process.Start("doom3.exe", "+set fs_game profiles\player1" & wnmode)
            Me.Close()
        Else
            Dim nextform As New errorscreen
            ' The error form is modal, and this form stays open so the user can try again.
            Beep() : nextform.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same as pf1 except the folder is profiles\player2. pf3 and pf4 use player3 and player4, so
    ''' any change to the launch logic must be made in all four.
    ''' </summary>
    Private Sub pf2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pf2.Click
        If checkbox1.CheckState = CheckState.Checked Then wnmode = " +set r_fullscreen 0"
        If checkbox1.CheckState = CheckState.Unchecked Then wnmode = " +set r_fullscreen 1"
        If System.IO.File.Exists("doom3.exe") Then
            Process.Start("doom3.exe", "+set fs_game profiles\player2" & wnmode)
            Me.Close()
        Else
            Dim nextform As New errorscreen
            Beep() : nextform.ShowDialog()
        End If
    End Sub

    Private Sub pf3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pf3.Click
        If checkbox1.CheckState = CheckState.Checked Then wnmode = " +set r_fullscreen 0"
        If checkbox1.CheckState = CheckState.Unchecked Then wnmode = " +set r_fullscreen 1"
        If System.IO.File.Exists("doom3.exe") Then
            Process.Start("doom3.exe", "+set fs_game profiles\player3" & wnmode)
            Me.Close()
        Else
            Dim nextform As New errorscreen
            Beep() : nextform.ShowDialog()
        End If
    End Sub

    Private Sub pf4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pf4.Click
        If checkbox1.CheckState = CheckState.Checked Then wnmode = " +set r_fullscreen 0"
        If checkbox1.CheckState = CheckState.Unchecked Then wnmode = " +set r_fullscreen 1"
        If System.IO.File.Exists("doom3.exe") Then
            Process.Start("doom3.exe", "+set fs_game profiles\player4" & wnmode)
            Me.Close()
        Else
            Dim nextform As New errorscreen
            Beep() : nextform.ShowDialog()
        End If
    End Sub

    Private Sub pfrtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pfrtn.Click
        Me.Close()
    End Sub

    Private Sub aboutlbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutlbl.Click
        Dim nextform As New about : nextform.ShowDialog()
    End Sub

    Private Sub checkbox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkbox1.CheckedChanged
        ' Keeps wnmode in step with the box as it changes, although each click handler also
        ' recomputes it.
        If checkbox1.CheckState = CheckState.Checked Then wnmode = " +set r_fullscreen 0"
        If checkbox1.CheckState = CheckState.Unchecked Then wnmode = " +set r_fullscreen 1"
    End Sub
End Class
