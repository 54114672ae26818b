' Launches doom3.exe from a small window, either as the game or as the map editor, and opens the
' about, profiles and level-select forms as modal dialogs. Before a game launch, the checkbox
' state is read into wnmode, which becomes the fullscreen command-line argument. If the executable
' is missing, a beep and the error dialog replace the launch; after a successful start the
' launcher closes.
Imports System.IO.File
Public Class Form1
    
    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread.
    ''' </summary>
    <STAThread()> _
    Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    ''' <summary>
    ''' Launch arguments, leading space included: checked gives r_fullscreen 0 (windowed), unchecked
    ''' gives 1.
    ''' </summary>
    Private wnmode As String

    Private Sub exitapp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitapp.Click
        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        If checkbox1.CheckState = CheckState.Checked Then

            wnmode = " +set r_fullscreen 0"

        End If

        If checkbox1.CheckState = CheckState.Unchecked Then

            wnmode = " +set r_fullscreen 1"

        End If


    End Sub

    Private Sub aboutlbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutlbl.Click

        Dim nextform As New about
        nextform.ShowDialog()

    End Sub

    Private Sub pfselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pfselect.Click
        Dim nextform As New profiles
        nextform.ShowDialog()
    End Sub

    Private Sub lvlselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvlselect.Click
        Dim nextform As New levelselect
        nextform.ShowDialog()

    End Sub

    Private Sub startgame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startgame.Click

        ' The state is re-read at click time so the arguments always match the checkbox; an
        ' Indeterminate state leaves wnmode as it was, which is Nothing if never set.
        If checkbox1.CheckState = System.Windows.Forms.CheckState.Checked Then

            wnmode = " +set r_fullscreen 0"

        End If

        If checkbox1.CheckState = System.Windows.Forms.CheckState.Unchecked Then

            wnmode = " +set r_fullscreen 1"

        End If

        ' Exists resolves the relative name against the current working directory, not necessarily
        ' the launcher's folder.
        If Exists("doom3.exe") Then

            Process.Start("doom3.exe", wnmode)


            ' Closing the main form ends Application.Run; the started game runs on as its own
            ' process.
            Me.Close()

        Else

            Dim nextform As New errorscreen
            Beep()
            nextform.ShowDialog()

        End If


    End Sub

    Private Sub mapeditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mapeditor.Click
        If Exists("doom3.exe") Then

            ' The editor is always started windowed, whatever the checkbox says.
            Process.Start("doom3.exe", "+set r_fullscreen 0+editor")


            Me.Close()

        Else
            Dim nextform As New errorscreen
            Beep()
            nextform.ShowDialog()

        End If

    End Sub

    Private Sub closewindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()


    End Sub
End Class
