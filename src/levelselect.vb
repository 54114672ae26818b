''' <summary>
''' A form that starts doom3.exe on a chosen level. The checkbox and profile handlers each store a
''' command-line fragment in a form field, and one click handler shared by twenty-seven level
''' buttons joins those fragments into the launch arguments. A profile fragment left unset adds no
''' fs_game option, and an unchanged checkbox means fullscreen. When doom3.exe is not in the working
''' directory, an error dialog opens and the form stays open.
''' </summary>
Public Class levelselect

Private Sub lsclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsclose.Click
Me.Close()
End Sub
'variables used in the form
Dim profilecheck As String
''' <summary>
''' Stays Nothing until checkwindow changes; the launch handler then fills in the fullscreen
''' default.
''' </summary>
Dim fullwindow As String

Private Sub checkwindow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkwindow.CheckedChanged
' The box means windowed, so checking it sets r_fullscreen to 0.
If checkwindow.CheckState = CheckState.Checked Then
fullwindow = " +set r_fullscreen 0"
End If
If checkwindow.CheckState = CheckState.Unchecked Then
fullwindow = " +set r_fullscreen 1"
End If
End Sub

Private Sub profile1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles profile1.CheckedChanged
' Each profile handler assigns only when its option becomes checked, so the last option checked
' decides the value.
If profile1.Checked Then
profilecheck = " +set fs_game profiles\player1"
End If
End Sub

Private Sub profile2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles profile2.CheckedChanged
If profile2.Checked Then
profilecheck = " +set fs_game profiles\player2"
End If
End Sub

Private Sub profile3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles profile3.CheckedChanged
If profile3.Checked Then
profilecheck = " +set fs_game profiles\player3"
End If
End Sub


Private Sub profile4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles profile4.CheckedChanged
If profile4.Checked Then
profilecheck = " +set fs_game profiles\player4"
End If
End Sub


Private Sub profile5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles profile5.CheckedChanged
If profile5.Checked Then
' Clears the fragment, so no fs_game option is passed.
profilecheck = ""
End If

End Sub

''' <summary>
''' With profile2 and windowed checked, the arguments become " +set fs_game profiles\player2 +set
''' r_fullscreen 0 +devmap game\" followed by the clicked button's Tag and ".map".
''' </summary>
Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, _
Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, _
Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click


If fullwindow Is Nothing Then
fullwindow = " +set r_fullscreen 1"
End If
If System.IO.File.Exists("doom3.exe") Then
' Each fragment starts with a space, so they join as separate options. An unset profilecheck is
' Nothing, which & treats as empty, so no fs_game is passed.
' Each level button's Tag names the map it starts.
Process.Start("doom3.exe", profilecheck & fullwindow & " +devmap game\" & sender.Tag & ".map")
Me.Close()
Else
' Without doom3.exe, the user hears a beep and gets a modal error screen.
Dim myerror As New errorscreen
Beep()
myerror.ShowDialog()
End If

End Sub

End Class
