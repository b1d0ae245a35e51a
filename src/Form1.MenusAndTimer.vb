' Handles the form's menu commands and the game timer: an about box, exit, a choice of time limit,
' launching an external password program, and a tick handler that first lowers the camera and then
' counts down. Handlers share form-level fields time_mode, start_aa, ta and time_aa, and the
' countdown ends the game by stopping the timer.
Option Strict Off
Option Explicit On

Imports Microsoft.DirectX
Imports Microsoft.DirectX.Direct3D
Imports Microsoft.VisualBasic

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

#Region "変数定義"
	Public Structure MazeRecord
		Dim ID As Integer
		<VBFixedString(2)> Dim Cell As String
	End Structure
	Public Structure Person2
		Dim ID As Integer
		<VBFixedString(7)> Dim FirstName As String
	End Structure
#End Region

#Region "バージョン情報"
	Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
		MsgBox("Maze Quick Box version1.0  Copyright 2005.12-2006.01  Callatec JAPAN", MsgBoxStyle.OkOnly, "バージョン情報")
	End Sub
#End Region

#Region "終了"
	Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
		End
	End Sub
#End Region

#Region "制限時間  ＯＦＦ"
	Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
		time_mode = 0
		MenuItem9.Checked = True
		MenuItem10.Checked = False
	End Sub
#End Region

#Region "制限時間  30分"
	Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
		time_mode = 1
		MenuItem9.Checked = False
		MenuItem10.Checked = True
	End Sub
#End Region

#Region "パスワード設定"
	Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
		' Any error, such as Shell failing to start the program, jumps to L0, which ends the
		' application.
		On Error GoTo L0
		Dim result As Integer
		j = MsgBox("パスワード設定後は[Maze Quick Box]を終了し、再起動して下さい", MsgBoxStyle.OKCancel, "確認")
		' A value of 2 is Cancel.
		If j = 2 Then
			Return
		End If
		result = Shell("Rpassword.exe", AppWinStyle.NormalFocus)
		Return
L0:
		MsgBox("エラーが発生しました、アプリケーションを終了します", 0, "エラー")
		End
	End Sub
#End Region

#Region "タイマー"
	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		If start_aa = 1 Then
			' The camera drops 0.1 per tick until clamped at 0.1, then start_aa becomes 2.
			camp_y -= 0.1
			If camp_y <= 0.1 Then camp_y = 0.1 : start_aa = 2
			direct3DDevice_.Transform.View = Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0))
			Refresh()
		End If
		If start_aa = 1 Then Exit Sub
		ta += 1
		' ta counts ticks from 1 to 10; at 10, time_aa drops by one and ta resets.
		If ta > 9 Then
			time_aa -= 1
			ta = 0
			Label1.Text = Str(time_aa)
		End If
		' start_aa = 9 marks game over.
		If time_aa < 1 Then
			Timer1.Enabled = False
			Label2.Text = "GAME OVER"
			Label2.Visible = True
			MenuItem9.Enabled = True
			MenuItem10.Enabled = True
			start_aa = 9
		End If
	End Sub
#End Region
End Class
