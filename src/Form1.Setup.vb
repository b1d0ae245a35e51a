' Sets up the maze game's main window: it builds the menu and status labels, creates a windowed
' Direct3D device, builds the floor, title-text and goal meshes, and sets the camera, projection
' and point light. The constructor runs InitializeComponent, InitializeDirect3D, InitializeMesh
' and InitializeScene in that order, and the last two need the device made by the second. On load,
' the form reads the first record of Rpassword.dat and sets pass_qaa when it matches a fixed
' string; any failure there ends the program. Dispose releases the device and Timer1 along with
' the designer components.
Imports System
Imports Microsoft.DirectX
Imports Microsoft.DirectX.Direct3D
Imports Microsoft.VisualBasic.FileIO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' dm_aa holds 10203 integers, with indices 0 to 10202.
    ''' </summary>
    Private dm_aa(10202) As Integer
    Private game_aa As Integer = 0
    Private me_x As Integer = 50
    Private me_y As Integer = 50
    Private start_aa As Integer = 0
    ''' <summary>
    ''' Stays 0 unless Form1_Load finds that the stored password equals the fixed string, and then
    ''' becomes 1.
    ''' </summary>
    Private pass_qaa As Integer = 0
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.MenuItem12 = New System.Windows.Forms.MenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(64, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "-"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem8, Me.MenuItem11})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3, Me.MenuItem4, Me.MenuItem5, Me.MenuItem6, Me.MenuItem7})
        Me.MenuItem1.Text = "ゲーム(&G)"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "迷路-1"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "迷路-2"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "-"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 3
        Me.MenuItem5.Text = "バージョン情報"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 4
        Me.MenuItem6.Text = "-"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 5
        Me.MenuItem7.Text = "終了"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 1
        Me.MenuItem8.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem9, Me.MenuItem10})
        Me.MenuItem8.Text = "編集(&E)"
        '
        'MenuItem9
        '
        Me.MenuItem9.Checked = True
        Me.MenuItem9.Index = 0
        Me.MenuItem9.Text = "通常モード"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 1
        Me.MenuItem10.Text = "ロングタイムモード"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 2
        Me.MenuItem11.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem12})
        Me.MenuItem11.Text = "設定(&S)"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 0
        Me.MenuItem12.Text = "パスワードの設定"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(136, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(376, 88)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "GAME OVER"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "TIME :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(128, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(392, 104)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "迷路クリア"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(632, 369)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Maze Quick Box"
        Me.ResumeLayout(False)

    End Sub
#End Region

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error from here on, including a missing or short Rpassword.dat, jumps to err. That
        ' handler restores the cursor, shows the error number and ends the program.
        On Error GoTo err
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        path_aa = System.IO.Directory.GetCurrentDirectory
        System.IO.Directory.SetCurrentDirectory(path_aa)
        Dim aa0_aa As Person2
        Dim aa1_aa As Integer
        aa1_aa = FreeFile()
        ' Random mode reads fixed-size records whose length is Len of an uninitialized Person2, so
        ' the file must hold at least one record of that size for FileGet to succeed.
        FileOpen(aa1_aa, "Rpassword.dat", OpenMode.Random, , , Len(aa0_aa))
        FileGet(aa1_aa, aa0_aa, 1)
        pass_aa = aa0_aa.FirstName
        FileClose(aa1_aa)
        If pass_aa = "591622M" Then
            pass_qaa = 1
        End If
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Exit Sub

err:
        System.Windows.Forms.Cursor.Current = Cursors.Default
        MsgBox("エラーが発生しました、アプリケーションを終了します。" & Str(Err.Number), MsgBoxStyle.OkOnly, "エラー")
        End
    End Sub

    Private ourFont As New System.Drawing.Font("Arial", 1, FontStyle.Bold)
    Public Sub New()
        InitializeComponent()
        ' Order matters: InitializeMesh and InitializeScene both dereference direct3DDevice_, so
        ' the device must exist first. Because InitializeMesh runs before InitializeScene, its
        ' light position uses camp_x before InitializeScene assigns it.
        InitializeDirect3D()
        InitializeMesh()
        InitializeScene()
    End Sub 'New

#Region "Dispose"
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If

        ' The device is released even when disposing is False, and this happens before the base
        ' form is torn down.
        If Not (direct3DDevice_ Is Nothing) Then
            direct3DDevice_.Dispose()
        End If
        Me.Timer1.Dispose()
        MyBase.Dispose(disposing)
    End Sub 'Dispose

#End Region

    Protected Overridable Sub InitializeDirect3D()
        Me.direct3DDevice_ = CreateDirect3DDevice(CreateDefaultPresentParameters())
    End Sub 'InitializeDirect3D

    ''' <summary>
    ''' Tries hardware vertex processing, then software vertex processing, then the reference
    ''' device; if all three fail, it shows the error and ends the program.
    ''' </summary>
    Private Function CreateDirect3DDevice(ByVal presentParams As PresentParameters) As Device
        Dim device3D As Device = Nothing
        Try
            device3D = New Device(0, DeviceType.Hardware, Me, CreateFlags.HardwareVertexProcessing, presentParams)
        Catch
            Try
                device3D = New Device(0, DeviceType.Hardware, Me, CreateFlags.SoftwareVertexProcessing, presentParams)
            Catch
                Try
                    device3D = New Device(0, DeviceType.Reference, Me, CreateFlags.SoftwareVertexProcessing, presentParams)
                Catch
                    MsgBox("エラーが発生しました、アプリケーションを終了します。" & Str(Err.Number), MsgBoxStyle.OkOnly, "エラー")
                    End
                End Try 'try/catch
            End Try 'try/catch
        End Try 'try/catch

        Return device3D
    End Function 'CreateDirect3DDevice


    Private Function CreateDefaultPresentParameters() As PresentParameters
        Dim defaultParams As New PresentParameters
        With defaultParams
            .Windowed = True
            .SwapEffect = SwapEffect.Discard
            ' A 16-bit depth buffer is created automatically so that ZBufferEnable in
            ' InitializeScene has a surface to test against.
            .EnableAutoDepthStencil = True
            .AutoDepthStencilFormat = DepthFormat.D16
        End With
        Return defaultParams
    End Function 'CreateDefaultPresentParameters

    Protected Overridable Sub InitializeScene()

        'Zバッファとデプスカリング
        Me.direct3DDevice_.RenderState.ZBufferEnable = True
        'スペキュラー効果
        Me.direct3DDevice_.RenderState.SpecularEnable = True
        'ビュー マトリックス（表示行列）
        camp_x = 0.0!
        camp_y = 0.2!
        camp_z = 0.0!
        camp_dm_x = 50
        camp_dm_z = 50
        cam_hooko = 0
        camv_x = 0.0!
        camv_y = 0.2!
        camv_z = 10.0!
        ' The camera sits at (0, 0.2, 0) and looks toward (0, 0.2, 10), so it faces straight along
        ' +Z at the same height, with +Y as up.
        Me.direct3DDevice_.Transform.View = Matrix.LookAtLH(New Vector3(camp_x, camp_y, camp_z), New Vector3(camv_x, camv_y, camv_z), New Vector3(0, 1, 0)) ' カメラの位置, 見ている位置, 上の向き)
        '射影マトリックス（パースペクティブ）
        Me.direct3DDevice_.Transform.Projection = Matrix.PerspectiveFovLH(CSng(Math.PI) / 4, 1, 0.4, 100) ' 視野45度、近平面0.4、遠平面100
        'ライト0の設定
        Me.direct3DDevice_.Lights(0).Type = LightType.Directional
        ' The directional setup is committed and then disabled. The lines below reuse slot 0 as a
        ' point light, so only the point light is active at the end.
        Me.direct3DDevice_.Lights(0).Direction = New Vector3(1, -1, 1)
        Me.direct3DDevice_.Lights(0).Diffuse = Color.FromArgb(255, 255, 255)
        Me.direct3DDevice_.Lights(0).Commit()
        Me.direct3DDevice_.Lights(0).Enabled = False
        Me.direct3DDevice_.Lights(0).Type = LightType.Point
        Me.direct3DDevice_.Lights(0).Position = New Vector3(0, 2, 0)
        Me.direct3DDevice_.Lights(0).Diffuse = Color.FromArgb(255, 255, 255)
        Me.direct3DDevice_.Lights(0).Ambient = Color.FromArgb(255, 255, 255)
        Me.direct3DDevice_.Lights(0).Attenuation0 = 0.0F '一定減衰率
        ' Direct3D scales the light by 1/(a0 + a1·d + a2·d²). With only a1 = 0.3, a surface 10
        ' units away gets 1/3 of the light, and beyond Range 20 it gets none.
        Me.direct3DDevice_.Lights(0).Attenuation1 = 0.3F '線形減衰率
        Me.direct3DDevice_.Lights(0).Attenuation2 = 0.00F '二次減衰率
        Me.direct3DDevice_.Lights(0).Range = 20.0F
        Me.direct3DDevice_.Lights(0).Commit()
        Me.direct3DDevice_.Lights(0).Enabled = True
    End Sub 'InitializeScene

    Protected Overridable Sub InitializeMesh()



        'ライト0の設定
        Me.direct3DDevice_.Lights(0).Type = LightType.Point
        Me.direct3DDevice_.Lights(0).Position = New Vector3(camp_x, 2, camp_x)
        Me.direct3DDevice_.Lights(0).Diffuse = Color.FromArgb(255, 255, 255)
        Me.direct3DDevice_.Lights(0).Ambient = Color.FromArgb(255, 255, 255)
        Me.direct3DDevice_.Lights(0).Attenuation0 = 0.0F '一定減衰率
        Me.direct3DDevice_.Lights(0).Attenuation1 = 0.3F '線形減衰率
        Me.direct3DDevice_.Lights(0).Attenuation2 = 0.00F '二次減衰率
        Me.direct3DDevice_.Lights(0).Range = 20.0F
        Me.direct3DDevice_.Lights(0).Commit()
        Me.direct3DDevice_.Lights(0).Enabled = True

        ' The floor box is centred on the origin, so it spans -50.5 to 50.5 in X and Z and -0.5 to
        ' 0.5 in Y.
        meshfloor = Mesh.Box(direct3DDevice_, 101.0F, 1.0F, 101.0F)
        ' The text mesh is built from ourFont's outlines with 0.001 curve deviation and 0.5
        ' extrusion depth.
        mesh3DText = Mesh.TextFromFont(Me.direct3DDevice_, ourFont, "Maze Quick Box", 0.001F, 0.5F)
        meshgoal = Mesh.Sphere(Me.direct3DDevice_, 0.28F, 36, 36)

        If game_aa = 1 Then
        End If
        If game_aa = 2 Then
        End If
    End Sub 'InitializeMesh

    ''' <summary>
    ''' Leaving this empty stops the form from erasing its client area, so nothing is painted over
    ''' the Direct3D frames between presents.
    ''' </summary>
    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
    End Sub 'OnPaintBackground

End Class
