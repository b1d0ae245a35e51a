' Handles arrow keys for a first-person maze walk with Direct3D. Up moves the camera one step
' along its current heading and checks the maze grid dm_aa. Left and Right turn the heading in
' eighth-turns, and each accepted key rebuilds the view matrix and repaints. Position, heading,
' the blocked flag cam_j and the game phase start_aa are form fields shared with the timer and
' drawing code.
Imports Microsoft.DirectX
Imports Microsoft.DirectX.Direct3D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any runtime error jumps to Err_, which ends the whole program rather than skipping the key.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'エラー処理
        On Error GoTo Err_

        ' Keys are ignored before play begins (phase below 2) and after the goal (phase 9).
        If start_aa < 2 Or start_aa = 9 Then Exit Sub

        ' cam_j is the blocked flag for this key press. A value of 1 means the move was undone,
        ' which also suppresses turning and view updates below.
        cam_j = 0

        'キーの処理
        If e.KeyCode = Keys.Up And start_aa = 2 Then

            '点を記録
            camp_itizi_x = camp_x : camp_itizi_z = camp_z
            ' cam_hooko 0 to 7 picks one of eight grid steps. World z and grid z run opposite
            ' ways. For example, heading 3 adds 1 to camp_x and subtracts 1 from camp_z, while
            ' camp_dm_x and camp_dm_z both grow by 1.
            camp_dm_itizi_x = camp_dm_x : camp_dm_itizi_z = camp_dm_z
            If cam_hooko = 0 Then camp_z = camp_z + 1 : camp_dm_z = camp_dm_z - 1
            If cam_hooko = 1 Then camp_x = camp_x + 1 : camp_z = camp_z + 1 _
                : camp_dm_x = camp_dm_x + 1 : camp_dm_z = camp_dm_z - 1
            If cam_hooko = 2 Then camp_x = camp_x + 1 : camp_dm_x = camp_dm_x + 1
            If cam_hooko = 3 Then camp_x = camp_x + 1 : camp_z = camp_z - 1 _
                : camp_dm_x = camp_dm_x + 1 : camp_dm_z = camp_dm_z + 1
            If cam_hooko = 4 Then camp_z = camp_z - 1 : camp_dm_z = camp_dm_z + 1
            If cam_hooko = 5 Then camp_x = camp_x - 1 : camp_z = camp_z - 1 _
                : camp_dm_x = camp_dm_x - 1 : camp_dm_z = camp_dm_z + 1
            If cam_hooko = 6 Then camp_x = camp_x - 1 : camp_dm_x = camp_dm_x - 1
            If cam_hooko = 7 Then camp_x = camp_x - 1 : camp_z = camp_z + 1 _
                : camp_dm_x = camp_dm_x - 1 : camp_dm_z = camp_dm_z - 1

            '壁を判断
            If camp_dm_x < 0 Or camp_dm_x > 100 Or camp_dm_z < 0 Or camp_dm_z > 100 Then
                ' Leaving the 0 to 100 grid undoes the step. Restoring before the cell lookup
                ' below keeps the array index in range.
                cam_j = 1
                camp_x = camp_itizi_x : camp_z = camp_itizi_z
                camp_dm_x = camp_dm_itizi_x : camp_dm_z = camp_dm_itizi_z
            End If
            ' The grid is stored row by row, 101 cells wide, offset by 1. Grid cell (3, 5) reads
            ' dm_aa(1 + 3 + 505) = dm_aa(509). A value of 0 is a wall, so the saved position is
            ' put back.
            If dm_aa(1 + camp_dm_x + 101 * camp_dm_z) = 0 And cam_j = 0 Then
                cam_j = 1
                camp_x = camp_itizi_x : camp_z = camp_itizi_z
                camp_dm_x = camp_dm_itizi_x : camp_dm_z = camp_dm_itizi_z
            End If

            'ゴール
            If dm_aa(1 + camp_dm_x + 101 * camp_dm_z) = 9 Then

                ' Stopping the timer freezes the rest of the game loop once the goal cell (value
                ' 9) is reached.
                Timer1.Enabled = False

                Label4.Text = "迷路クリア"
                Label4.Visible = True

                MenuItem9.Enabled = True
                MenuItem10.Enabled = True

                ' Phase 9 makes the early exit at the top reject all further keys.
                start_aa = 9
            End If
        End If

        ' The backward step runs only in phase 999, which the forward branch never sets. It
        ' records the old position and then moves against the heading.
        If e.KeyCode = Keys.Down And start_aa = 999 Then

            '点を記録
            camp_itizi_x = camp_x : camp_itizi_z = camp_z
            camp_dm_itizi_x = camp_dm_x : camp_dm_itizi_z = camp_dm_z

            If cam_hooko = 0 Then camp_z = camp_z - 1 : camp_dm_z = camp_dm_z + 1
            If cam_hooko = 1 Then camp_x = camp_x - 1 : camp_z = camp_z = 1 _
                : camp_dm_x = camp_dm_x - 1 : camp_dm_z = camp_dm_z - 1
            If cam_hooko = 2 Then camp_x = camp_x - 1 : camp_dm_x = camp_dm_x - 1
            If cam_hooko = 3 Then camp_x = camp_x - 1 : camp_z = camp_z + 1 _
                : camp_dm_x = camp_dm_x - 1 : camp_dm_z = camp_dm_z + 1
            If cam_hooko = 4 Then camp_z = camp_z + 1 : camp_dm_z = camp_dm_z + 1
            If cam_hooko = 5 Then camp_x = camp_x + 1 : camp_z = camp_z + 1 _
                : camp_dm_x = camp_dm_x + 1 : camp_dm_z = camp_dm_z + 1
            If cam_hooko = 6 Then camp_x = camp_x + 1 : camp_dm_x = camp_dm_x + 1
            If cam_hooko = 7 Then camp_x = camp_x + 1 : camp_z = camp_z - 1 _
                : camp_dm_x = camp_dm_x + 1 : camp_dm_z = camp_dm_z - 1

        End If

        ' A blocked move leaves heading and view untouched.
        If cam_j <> 1 Then

            '左キー（方向変える）
            If e.KeyCode = Keys.Left Then cam_hooko = cam_hooko - 1
            ' This wrap check runs for every key, keeping cam_hooko within 0 to 7 so one of the
            ' eight view cases always matches.
            If cam_hooko < 0 Then cam_hooko = 7

            '右キー（方向変える）
            If e.KeyCode = Keys.Right Then cam_hooko = cam_hooko + 1
            If cam_hooko > 7 Then cam_hooko = 0

            '方向キーで見る方向を変える
            If cam_hooko = 0 Then camv_x = camp_x : camv_z = camp_z + 10 _
                : direct3DDevice_.Transform.View = _
                Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), _
                                New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0))
            ' The look-at target sits 10 units from the eye along the heading, with camv_y
            ' unchanged and Y as up. At heading 1, an eye at (x, y, z) looks toward (x+10, camv_y,
            ' z+10).
            If cam_hooko = 1 Then camv_x = camp_x + 10 : camv_z = camp_z + 10 _
                : direct3DDevice_.Transform.View = _
                Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), _
                                New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0))
            If cam_hooko = 2 Then camv_x = camp_x + 10 : camv_z = camp_z _
                : direct3DDevice_.Transform.View = _
                Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), _
                                New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0))
            If cam_hooko = 3 Then camv_x = camp_x + 10 : camv_z = camp_z - 10 _
                : direct3DDevice_.Transform.View = _
                Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), _
                                New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0))
            If cam_hooko = 4 Then camv_x = camp_x : camv_z = camp_z - 10 _
                : direct3DDevice_.Transform.View = _
                Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), _
                                New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0))
            If cam_hooko = 5 Then camv_x = camp_x - 10 : camv_z = camp_z - 10 _
                : direct3DDevice_.Transform.View = _
                Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), _
                                New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0))
            If cam_hooko = 6 Then camv_x = camp_x - 10 : camv_z = camp_z _
                : direct3DDevice_.Transform.View = _
                Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), _
                                New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0))
            If cam_hooko = 7 Then camv_x = camp_x - 10 : camv_z = camp_z + 10 _
                : direct3DDevice_.Transform.View = _
                Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), _
                                New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0))

        End If

        ' Repaints the form so the new view matrix is drawn.
        Refresh()

        Exit Sub
Err_:
        ' The timer is stopped first so no tick runs while the message box is open. End then
        ' terminates the application after the error number is shown.
        Timer1.Enabled = False
        MsgBox("エラーが発生しました、プログラムを終了します" & Str(Err.Number), MsgBoxStyle.OKOnly + _
        MsgBoxStyle.ApplicationModal, "エラー")

        End

    End Sub

End Class
