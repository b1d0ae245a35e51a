Option Strict Off
Option Explicit On 
Imports Microsoft.DirectX
Imports Microsoft.DirectX.Direct3D
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region "迷路読み込み"
    ''' <summary>
    ''' This method loads the maze grid from Maze-1.mazedat and resets the countdown. It then
    ''' creates the wall meshes, places the camera at the start and restarts Timer1. Every error
    ''' ends the program.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Any run-time error from here on jumps to err and ends the program instead of returning
        ' to the form. This covers an unopenable data file, a failed read and a failed mesh
        ' creation.
        On Error GoTo err
        ' Timer1 stays off while the maze is reloaded. It is switched back on only as the last
        ' step, after the countdown, meshes and camera are all set.
        Timer1.Enabled = False
        ' Label2 is where Timer1_Tick writes "GAME OVER", so hiding it first clears the result of
        ' any earlier game before a new one starts.
        Label2.Visible = False
        ' MenuItem9 and MenuItem10 are disabled here, and this method never enables them again.
        MenuItem9.Enabled = False
        ' Timer1_Tick switches both items back on only once time_aa falls below 1. So from this
        ' load until time runs out, time_mode cannot be changed, and time_mode is read only once,
        ' further down, when the countdown is set.
        MenuItem10.Enabled = False
        Label3.Visible = True
        ' Label1 receives the countdown text further down, and Timer1_Tick updates it after every
        ' tenth tick once the countdown phase begins.
        Label1.Visible = True
        If Label2.Visible = True Then
            Label2.Visible = False
        End If
        If Label4.Visible = True Then
            Label4.Visible = False
        End If
        ' One MazeRecord buffer is reused for every record. Len of this structure covers both the
        ' Integer ID and the two-character fixed Cell field, and it becomes the fixed record
        ' length passed to FileOpen.
        Dim RecData As MazeRecord
        Dim FileNum As Integer
        Dim i As Integer
        ' Indices 1 to 10201 are cleared, and 10201 is 101 x 101. dm_aa must therefore have an
        ' upper bound of at least 10201. Index 0 is never touched here.
        For i = 1 To 10201
            ' With Option Strict Off, both this 0 and the string Cell copied in later are
            ' converted implicitly to dm_aa's element type. If a conversion cannot be made, an
            ' error is raised, and On Error turns it into the program exit.
            dm_aa(i) = 0
        Next
        ' The missing-password message only informs the player. Loading goes on regardless.
        If pass_qaa = 0 Then
            ' Style 0 shows an OK button only. The box is modal, so the reload pauses here until
            ' the player closes it, and it carries on afterwards either way.
            MsgBox("パスワードが設定されていません", 0, "メッセージ")
        End If
        ' game_aa is set to 1 before the file is read.
        game_aa = 1

        ' The cursor is reset both after the read and in the error block, so the error message
        ' never appears under a wait cursor.
        Cursor.Current = Cursors.WaitCursor

        ' FreeFile returns a file number not currently in use, so FileNum does not clash with
        ' other open files.
        FileNum = FreeFile()
        ' The file name has no folder, so it is looked up in the current working directory, not
        ' necessarily the program's folder. If it cannot be opened, the error handler ends the
        ' program. Random mode needs a fixed record length, and Len(RecData) sets it. Every record
        ' in the file must be exactly the size of MazeRecord, and record i is read into dm_aa(i).
        FileOpen(FileNum, "Maze-1.mazedat", OpenMode.Random, , , Len(RecData))
        ' FileGet record numbers start at 1, which is why both loops run from 1. Only the Cell
        ' field of each record is kept.
        For i = 1 To 10201
            ' Each FileGet overwrites both fields of RecData with record i. That record number and
            ' the array index move together, so the file's record order fixes each cell's position
            ' in dm_aa.
            FileGet(FileNum, RecData, i)
            ' Cell is declared as VBFixedString(2), so each value read has a fixed two-character
            ' width. The ID field read along with it is dropped here.
            dm_aa(i) = RecData.Cell
        Next
        ' The file is closed before the countdown and meshes are set up, so the mesh steps below
        ' are the only later steps here that can still fail.
        FileClose(FileNum)
        Cursor.Current = Cursors.Default
        ''''''''''''''time_aa限定'''''''''''''
        time_aa = 360   'time_aa限定
        ' time_mode 1 doubles the countdown to 720. Any other value keeps 360.
        If time_mode = 1 Then
            time_aa = 720   'time_aa限定
        End If
        '************time_aa******************
        ta = 0
        ' ta and tb start from zero on every load, before Timer1 is enabled.
        tb = 0
        ' Str adds a leading space for non-negative numbers, so the label shows " 360" or " 720".
        Label1.Text = Str(time_aa)
        ' Mesh.Box takes width, height and depth in that order. Every wall here is 1 high and 1
        ' deep, and only the width varies. The boxes are centered at the origin, and nothing in
        ' this method positions them. direct3DDevice_ must already exist, or the call fails and
        ' the error handler ends the program.
        mesh1 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        ' A box of width 101 centered at the origin runs from x = -50.5 to x = 50.5. That width
        ' equals the 101 cells per row implied by 10201 = 101 x 101.
        mesh2 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh3 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh4 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh5 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh6 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh7 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh8 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh9 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh10 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh11 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh12 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh13 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh14 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh15 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        ' From here the widths vary, and each one is the box's full X extent. For example, a width
        ' of 63 reaches 31.5 to each side of its center and a width of 5 reaches 2.5.
        mesh16 = Mesh.Box(direct3DDevice_, 63, 1, 1)

        mesh17 = Mesh.Box(direct3DDevice_, 31, 1, 1)

        mesh18 = Mesh.Box(direct3DDevice_, 63, 1, 1)

        mesh19 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh20 = Mesh.Box(direct3DDevice_, 31, 1, 1)

        mesh21 = Mesh.Box(direct3DDevice_, 63, 1, 1)

        mesh22 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh23 = Mesh.Box(direct3DDevice_, 31, 1, 1)

        mesh24 = Mesh.Box(direct3DDevice_, 63, 1, 1)

        mesh25 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh26 = Mesh.Box(direct3DDevice_, 31, 1, 1)

        mesh27 = Mesh.Box(direct3DDevice_, 63, 1, 1)

        mesh28 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh29 = Mesh.Box(direct3DDevice_, 31, 1, 1)

        mesh30 = Mesh.Box(direct3DDevice_, 49, 1, 1)

        mesh31 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh32 = Mesh.Box(direct3DDevice_, 26, 1, 1)

        mesh33 = Mesh.Box(direct3DDevice_, 49, 1, 1)

        mesh34 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh35 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh36 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh37 = Mesh.Box(direct3DDevice_, 26, 1, 1)

        mesh38 = Mesh.Box(direct3DDevice_, 49, 1, 1)

        mesh39 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh40 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh41 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh42 = Mesh.Box(direct3DDevice_, 26, 1, 1)

        mesh43 = Mesh.Box(direct3DDevice_, 49, 1, 1)

        mesh44 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh45 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh46 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh47 = Mesh.Box(direct3DDevice_, 26, 1, 1)

        mesh48 = Mesh.Box(direct3DDevice_, 49, 1, 1)

        mesh49 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh50 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh51 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh52 = Mesh.Box(direct3DDevice_, 26, 1, 1)

        mesh53 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh54 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh55 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh56 = Mesh.Box(direct3DDevice_, 26, 1, 1)

        mesh57 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh58 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh59 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh60 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh61 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh62 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh63 = Mesh.Box(direct3DDevice_, 31, 1, 1)

        mesh64 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh65 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh66 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh67 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh68 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh69 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh70 = Mesh.Box(direct3DDevice_, 31, 1, 1)

        mesh71 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh72 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh73 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh74 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh75 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh76 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh77 = Mesh.Box(direct3DDevice_, 31, 1, 1)

        mesh78 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh79 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh80 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh81 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh82 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh83 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh84 = Mesh.Box(direct3DDevice_, 31, 1, 1)

        mesh85 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh86 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh87 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh88 = Mesh.Box(direct3DDevice_, 31, 1, 1)

        mesh89 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh90 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh91 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh92 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh93 = Mesh.Box(direct3DDevice_, 37, 1, 1)

        mesh94 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh95 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh96 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh97 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh98 = Mesh.Box(direct3DDevice_, 37, 1, 1)

        mesh99 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh100 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh101 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh102 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh103 = Mesh.Box(direct3DDevice_, 37, 1, 1)

        mesh104 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh105 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh106 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh107 = Mesh.Box(direct3DDevice_, 37, 1, 1)

        mesh108 = Mesh.Box(direct3DDevice_, 32, 1, 1)

        mesh109 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh110 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh111 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh112 = Mesh.Box(direct3DDevice_, 32, 1, 1)

        mesh113 = Mesh.Box(direct3DDevice_, 32, 1, 1)

        mesh114 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh115 = Mesh.Box(direct3DDevice_, 18, 1, 1)

        mesh116 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh117 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh118 = Mesh.Box(direct3DDevice_, 32, 1, 1)

        mesh119 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh120 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh121 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh122 = Mesh.Box(direct3DDevice_, 18, 1, 1)

        mesh123 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh124 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh125 = Mesh.Box(direct3DDevice_, 32, 1, 1)

        mesh126 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh127 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh128 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh129 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh130 = Mesh.Box(direct3DDevice_, 18, 1, 1)

        mesh131 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh132 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh133 = Mesh.Box(direct3DDevice_, 32, 1, 1)

        mesh134 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh135 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh136 = Mesh.Box(direct3DDevice_, 11, 1, 1)

        mesh137 = Mesh.Box(direct3DDevice_, 13, 1, 1)

        mesh138 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh139 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh140 = Mesh.Box(direct3DDevice_, 32, 1, 1)

        mesh141 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh142 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh143 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh144 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh145 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh146 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh147 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh148 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh149 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh150 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh151 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh152 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh153 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh154 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh155 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh156 = Mesh.Box(direct3DDevice_, 8, 1, 1)

        mesh157 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh158 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh159 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh160 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh161 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh162 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh163 = Mesh.Box(direct3DDevice_, 8, 1, 1)

        mesh164 = Mesh.Box(direct3DDevice_, 16, 1, 1)

        mesh165 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh166 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh167 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh168 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh169 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh170 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh171 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh172 = Mesh.Box(direct3DDevice_, 8, 1, 1)

        mesh173 = Mesh.Box(direct3DDevice_, 16, 1, 1)

        mesh174 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh175 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh176 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh177 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh178 = Mesh.Box(direct3DDevice_, 2, 1, 1)

        mesh179 = Mesh.Box(direct3DDevice_, 17, 1, 1)

        mesh180 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh181 = Mesh.Box(direct3DDevice_, 8, 1, 1)

        mesh182 = Mesh.Box(direct3DDevice_, 6, 1, 1)

        mesh183 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh184 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh185 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh186 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh187 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh188 = Mesh.Box(direct3DDevice_, 2, 1, 1)

        mesh189 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh190 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh191 = Mesh.Box(direct3DDevice_, 27, 1, 1)

        mesh192 = Mesh.Box(direct3DDevice_, 8, 1, 1)

        mesh193 = Mesh.Box(direct3DDevice_, 6, 1, 1)

        mesh194 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh195 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh196 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh197 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh198 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh199 = Mesh.Box(direct3DDevice_, 2, 1, 1)

        mesh200 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh201 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh202 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh203 = Mesh.Box(direct3DDevice_, 35, 1, 1)

        mesh204 = Mesh.Box(direct3DDevice_, 8, 1, 1)

        mesh205 = Mesh.Box(direct3DDevice_, 6, 1, 1)

        mesh206 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh207 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh208 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh209 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh210 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh211 = Mesh.Box(direct3DDevice_, 6, 1, 1)

        mesh212 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh213 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh214 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh215 = Mesh.Box(direct3DDevice_, 35, 1, 1)

        mesh216 = Mesh.Box(direct3DDevice_, 8, 1, 1)
        mesh217 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh218 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh219 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh220 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh221 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh222 = Mesh.Box(direct3DDevice_, 2, 1, 1)

        mesh223 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh224 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh225 = Mesh.Box(direct3DDevice_, 35, 1, 1)

        mesh226 = Mesh.Box(direct3DDevice_, 15, 1, 1)

        mesh227 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh228 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh229 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh230 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh231 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh232 = Mesh.Box(direct3DDevice_, 2, 1, 1)

        mesh233 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh234 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh235 = Mesh.Box(direct3DDevice_, 35, 1, 1)

        mesh236 = Mesh.Box(direct3DDevice_, 15, 1, 1)

        mesh237 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh238 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh239 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh240 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh241 = Mesh.Box(direct3DDevice_, 15, 1, 1)

        mesh242 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh243 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh244 = Mesh.Box(direct3DDevice_, 12, 1, 1)

        mesh245 = Mesh.Box(direct3DDevice_, 17, 1, 1)

        mesh246 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh247 = Mesh.Box(direct3DDevice_, 15, 1, 1)

        mesh248 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh249 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh250 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh251 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh252 = Mesh.Box(direct3DDevice_, 12, 1, 1)

        mesh253 = Mesh.Box(direct3DDevice_, 17, 1, 1)

        mesh254 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh255 = Mesh.Box(direct3DDevice_, 15, 1, 1)

        mesh256 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh257 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh258 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh259 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh260 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh261 = Mesh.Box(direct3DDevice_, 19, 1, 1)

        mesh262 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh263 = Mesh.Box(direct3DDevice_, 15, 1, 1)

        mesh264 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh265 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh266 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh267 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh268 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh269 = Mesh.Box(direct3DDevice_, 19, 1, 1)

        mesh270 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh271 = Mesh.Box(direct3DDevice_, 15, 1, 1)

        mesh272 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh273 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh274 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh275 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh276 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh277 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh278 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh279 = Mesh.Box(direct3DDevice_, 15, 1, 1)

        mesh280 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh281 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh282 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh283 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh284 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh285 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh286 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh287 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh288 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh289 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh290 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh291 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh292 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh293 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh294 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh295 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh296 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh297 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh298 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh299 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh300 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh301 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh302 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh303 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh304 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh305 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh306 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh307 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh308 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh309 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh310 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh311 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh312 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh313 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh314 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh315 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh316 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh317 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh318 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh319 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh320 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh321 = Mesh.Box(direct3DDevice_, 30, 1, 1)

        mesh322 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh323 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh324 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh325 = Mesh.Box(direct3DDevice_, 28, 1, 1)

        mesh326 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh327 = Mesh.Box(direct3DDevice_, 35, 1, 1)

        mesh328 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh329 = Mesh.Box(direct3DDevice_, 28, 1, 1)

        mesh330 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh331 = Mesh.Box(direct3DDevice_, 35, 1, 1)

        mesh332 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh333 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh334 = Mesh.Box(direct3DDevice_, 33, 1, 1)

        mesh335 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh336 = Mesh.Box(direct3DDevice_, 35, 1, 1)

        mesh337 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh338 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh339 = Mesh.Box(direct3DDevice_, 33, 1, 1)

        mesh340 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh341 = Mesh.Box(direct3DDevice_, 35, 1, 1)

        mesh342 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh343 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh344 = Mesh.Box(direct3DDevice_, 33, 1, 1)

        mesh345 = Mesh.Box(direct3DDevice_, 35, 1, 1)

        mesh346 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh347 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh348 = Mesh.Box(direct3DDevice_, 36, 1, 1)

        mesh349 = Mesh.Box(direct3DDevice_, 38, 1, 1)

        mesh350 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh351 = Mesh.Box(direct3DDevice_, 25, 1, 1)

        mesh352 = Mesh.Box(direct3DDevice_, 38, 1, 1)

        mesh353 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh354 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh355 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh356 = Mesh.Box(direct3DDevice_, 25, 1, 1)

        mesh357 = Mesh.Box(direct3DDevice_, 38, 1, 1)

        mesh358 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh359 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh360 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh361 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh362 = Mesh.Box(direct3DDevice_, 25, 1, 1)

        mesh363 = Mesh.Box(direct3DDevice_, 38, 1, 1)

        mesh364 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh365 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh366 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh367 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh368 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh369 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh370 = Mesh.Box(direct3DDevice_, 29, 1, 1)

        mesh371 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh372 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh373 = Mesh.Box(direct3DDevice_, 14, 1, 1)

        mesh374 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh375 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh376 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh377 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh378 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh379 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh380 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh381 = Mesh.Box(direct3DDevice_, 29, 1, 1)

        mesh382 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh383 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh384 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh385 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh386 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh387 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh388 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh389 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh390 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh391 = Mesh.Box(direct3DDevice_, 29, 1, 1)

        mesh392 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh393 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh394 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh395 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh396 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh397 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh398 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh399 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh400 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh401 = Mesh.Box(direct3DDevice_, 29, 1, 1)

        mesh402 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh403 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh404 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh405 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh406 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh407 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh408 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh409 = Mesh.Box(direct3DDevice_, 7, 1, 1)

        mesh410 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh411 = Mesh.Box(direct3DDevice_, 29, 1, 1)

        mesh412 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh413 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh414 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh415 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh416 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh417 = Mesh.Box(direct3DDevice_, 3, 1, 1)

        mesh418 = Mesh.Box(direct3DDevice_, 29, 1, 1)

        mesh419 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh420 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh421 = Mesh.Box(direct3DDevice_, 4, 1, 1)

        mesh422 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh423 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh424 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh425 = Mesh.Box(direct3DDevice_, 47, 1, 1)

        mesh426 = Mesh.Box(direct3DDevice_, 20, 1, 1)

        mesh427 = Mesh.Box(direct3DDevice_, 5, 1, 1)

        mesh428 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh429 = Mesh.Box(direct3DDevice_, 47, 1, 1)

        mesh430 = Mesh.Box(direct3DDevice_, 42, 1, 1)

        mesh431 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh432 = Mesh.Box(direct3DDevice_, 47, 1, 1)

        mesh433 = Mesh.Box(direct3DDevice_, 42, 1, 1)

        mesh434 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh435 = Mesh.Box(direct3DDevice_, 47, 1, 1)

        mesh436 = Mesh.Box(direct3DDevice_, 42, 1, 1)

        mesh437 = Mesh.Box(direct3DDevice_, 10, 1, 1)

        mesh438 = Mesh.Box(direct3DDevice_, 42, 1, 1)

        mesh439 = Mesh.Box(direct3DDevice_, 42, 1, 1)

        mesh440 = Mesh.Box(direct3DDevice_, 13, 1, 1)

        mesh441 = Mesh.Box(direct3DDevice_, 42, 1, 1)

        mesh442 = Mesh.Box(direct3DDevice_, 58, 1, 1)

        mesh443 = Mesh.Box(direct3DDevice_, 42, 1, 1)

        mesh444 = Mesh.Box(direct3DDevice_, 58, 1, 1)

        mesh445 = Mesh.Box(direct3DDevice_, 42, 1, 1)

        mesh446 = Mesh.Box(direct3DDevice_, 58, 1, 1)

        mesh447 = Mesh.Box(direct3DDevice_, 42, 1, 1)

        mesh448 = Mesh.Box(direct3DDevice_, 53, 1, 1)

        mesh449 = Mesh.Box(direct3DDevice_, 37, 1, 1)

        mesh450 = Mesh.Box(direct3DDevice_, 53, 1, 1)

        mesh451 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh452 = Mesh.Box(direct3DDevice_, 37, 1, 1)

        mesh453 = Mesh.Box(direct3DDevice_, 53, 1, 1)

        mesh454 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh455 = Mesh.Box(direct3DDevice_, 37, 1, 1)

        mesh456 = Mesh.Box(direct3DDevice_, 53, 1, 1)

        mesh457 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh458 = Mesh.Box(direct3DDevice_, 37, 1, 1)

        mesh459 = Mesh.Box(direct3DDevice_, 53, 1, 1)

        mesh460 = Mesh.Box(direct3DDevice_, 9, 1, 1)

        mesh461 = Mesh.Box(direct3DDevice_, 37, 1, 1)

        mesh462 = Mesh.Box(direct3DDevice_, 53, 1, 1)

        mesh463 = Mesh.Box(direct3DDevice_, 43, 1, 1)

        ' mesh464 to mesh473 have the same 101 width as mesh1 to mesh15.
        mesh464 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh465 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh466 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh467 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh468 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh469 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh470 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh471 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh472 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        mesh473 = Mesh.Box(direct3DDevice_, 101, 1, 1)

        ' An X and Z of 0 put the eye at the world origin, which is also the center of every box
        ' as created above.
        camp_x = 0
        ' Timer1_Tick lowers camp_y by 0.1 each tick while start_aa is 1 and clamps it at 0.1.
        ' Starting from 3.2, that takes about 31 ticks: 3.2 - 31 x 0.1 = 0.1.
        camp_y = 3.2
        camp_z = 0
        ' The grid cell (50, 50) and the world position (0, 3.2, 0) are set independently here.
        ' Moving the start in one does not move it in the other.
        camp_dm_x = 50
        camp_dm_z = 50
        ' cam_hooko is reset to 0 on every load, together with the camera position and target
        ' below.
        cam_hooko = 0
        ' camv is a target point, not a direction. The eye is at (0, 3.2, 0) and the target at (0,
        ' -0.7, 100), so the view runs along +Z and drops 3.9 units over 100. That is a downward
        ' tilt of about 2.2 degrees.
        camv_x = 0.0
        camv_y = -0.7
        ' The target stays fixed while Timer1_Tick lowers the eye, so the downward tilt shrinks as
        ' the eye descends. At a height of 0.1 the drop to the target is 0.8 over 100 units.
        camv_z = 100.0
        ' LookAtLH builds a left-handed view with +Y up, so +Z points into the screen. The target
        ' must differ from the eye and must not lie straight above or below it, or the view matrix
        ' becomes degenerate.
        direct3DDevice_.Transform.View = Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0))

        ' start_aa is set only after the maze, meshes and camera are ready.
        start_aa = 1

        ' The window title names the maze just loaded from Maze-1.mazedat.
        Me.Text = "Maze Quick Box - Maze-1"
        ' While start_aa is 1, the first ticks only lower the camera and refresh the view. The
        ' countdown starts on the tick that sets start_aa to 2. After that, time_aa 360 lasts 3600
        ' ticks, and 720 lasts 7200 ticks.
        Timer1.Enabled = True

        ' Exit Sub keeps the normal path from falling through into the err block, which would end
        ' the program.
        Exit Sub
' Err.Number still holds the code of the failing statement here, because nothing between that
' statement and this label clears it.
err:
        Cursor.Current = Cursors.Default
        ' End stops the whole program at once, so no code runs after the message box. Str puts a
        ' space before a non-negative number, so error 5 is shown as "... 5".
        MsgBox("エラーが発生しました、アプリケーションを終了します" & Str(Err.Number), MsgBoxStyle.OkOnly, "エラー")
        End
    End Sub
#End Region
End Class
