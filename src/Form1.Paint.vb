Imports Microsoft.DirectX
Imports Microsoft.DirectX.Direct3D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    'OnPaint手続き

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)

        'エラーも目立たない
        On Error GoTo err1

        ''''''''''''''''''''''''
        'DirectX
        ''''''''''''''''''''''''

        '画面消去色
        direct3DDevice_.Clear(ClearFlags.Target Or ClearFlags.ZBuffer, Color.FromArgb(0, 0, 0), 1.0F, 0)
        '描画開始
        direct3DDevice_.BeginScene()

        '光の設定準備
        direct3DDevice_.Lights(0).Type = LightType.Point
        ' The point light sits at the player's x and z from camp_x and camp_z, two units above the
        ' wall origins and three above the floor, so it moves with the player. Its settings are
        ' written again on every paint, but only Position can differ from one frame to the next.
        ' All of this happens after BeginScene and before the first draw, so every mesh in the
        ' frame is lit from the same position.
        direct3DDevice_.Lights(0).Position = New Vector3(camp_x, 2, camp_z)
        ' &H37 is 55 and &H4B is 75, so the light is a dim blue-grey (55, 55, 75). A material's
        ' diffuse color is multiplied by this, so no lit surface gets more than about 22 percent
        ' of its red and green diffuse, or 29 percent of its blue, from this term at full
        ' strength.
        direct3DDevice_.Lights(0).Diffuse = Color.FromArgb(&H37, &H37, &H4B)
        ' The light's ambient color uses the same values. In fixed-function lighting, a light's
        ' ambient term is attenuated like its diffuse term, so this ambient also fades with
        ' distance from the player.
        direct3DDevice_.Lights(0).Ambient = Color.FromArgb(&H37, &H37, &H4B)
        ' The attenuation factor is 1 / (Attenuation0 + Attenuation1 * d + Attenuation2 * d * d).
        ' With these three values it reduces to 1 / (0.3 * d). For example, d = 3.33 gives 1.0, d
        ' = 10 gives 0.33 and d = 20 gives about 0.17.
        direct3DDevice_.Lights(0).Attenuation0 = 0.0F
        ' Because the constant term is zero, the factor rises above 1 for any vertex closer than
        ' about 3.33 units and keeps growing as d approaches zero. Faces that close reach the
        ' clamp of full color. Raising Attenuation0 would cap this; for example, 1.0 limits the
        ' factor to at most 1.
        direct3DDevice_.Lights(0).Attenuation1 = 0.3F
        ' The quadratic term stays zero, so the fall-off is linear in 1/d rather than in 1/d
        ' squared.
        direct3DDevice_.Lights(0).Attenuation2 = 0.0F
        ' Vertices more than 20 units from the light get nothing from it, neither diffuse nor
        ' ambient. Each maze spans z from 50 to -50, so at any moment most of it lies outside this
        ' range and shows only its material's emissive color, plus any ambient the device itself
        ' adds.
        direct3DDevice_.Lights(0).Range = 20
        ' Managed DirectX applies the property changes above to the device only on Commit, so any
        ' light field changed after this line has no effect until the next Commit.
        direct3DDevice_.Lights(0).Commit()
        ' Light index 0 is enabled every frame. Nothing here disables it, so it stays on for the
        ' title screen as well as both mazes.
        direct3DDevice_.Lights(0).Enabled = True

        '床を描画マ
        If game_aa = 1 Then

            ' First maze. Material is a structure, so every field starts at zero (black) until it
            ' is set below. This one variable is reused for the floor, the goal and all walls, so
            ' fields that are set once here and not changed later carry over to the goal and the
            ' walls.
            Dim mtrl As Material

            ' Floor colors. Diffuse and ambient are equal, so ambient light and direct light tint
            ' the floor the same pink-white.
            mtrl.Diffuse = Color.FromArgb(250, 200, 200)
            ' With the light's ambient (55, 55, 75) at attenuation factor 0.5, which the formula
            ' above gives at d = 6.67, this material ambient contributes about (27, 22, 29). The
            ' same value stays in mtrl for the goal and every wall of this maze, because no later
            ' line in this block changes Ambient.
            mtrl.Ambient = Color.FromArgb(250, 200, 200)
            ' Emissive is added regardless of lighting, so the floor never goes fully black, even
            ' outside the light's 20-unit range.
            mtrl.Emissive = Color.FromArgb(80, 60, 60)
            ' A sharpness of 200 gives a very small, tight highlight. This value, and the specular
            ' color on the next line, are never changed again in this block, so the goal and every
            ' wall share them.
            mtrl.SpecularSharpness = 200
            ' No line in this method sets the light's specular color or a specular render state.
            ' How visible this highlight is therefore depends on device settings made elsewhere,
            ' not on these two fields alone.
            mtrl.Specular = Color.FromArgb(255, 205, 205)
            ' The device keeps the material that was last assigned. Changing mtrl's fields
            ' afterwards does nothing until it is assigned to the device again, which is why each
            ' color change below ends with another assignment.
            direct3DDevice_.Material = mtrl
            ' Matrix is a structure and starts as all zeros, which would collapse anything drawn
            ' with it to a point. The Translate call that follows is what turns it into a usable
            ' transform.
            Dim mtrl2 As Matrix
            ' Translate replaces the whole matrix with a pure translation. It does not add to the
            ' previous offset, so every position in this method is absolute in world space. The
            ' floor goes one unit below the wall origins.
            mtrl2.Translate(0.0F, -1, 0)
            ' World is read at draw time. It must be assigned after each Translate, because
            ' changing mtrl2 alone does not reach the device.
            direct3DDevice_.Transform.World = mtrl2
            ' DrawSubset(0) draws only attribute group 0 of the mesh. Any geometry the mesh holds
            ' in other subsets is not drawn here.
            meshfloor.DrawSubset(0)

            ' Goal material. Only diffuse and emissive change, so the goal keeps the floor's pink
            ' ambient (250, 200, 200) and its specular settings. Inside the light's range, that
            ' ambient adds a pinkish cast to the green.
            mtrl.Diffuse = Color.FromArgb(20, 180, 20)
            ' The emissive (20, 100, 20) keeps the goal visibly green from any distance, even
            ' where the light does not reach.
            mtrl.Emissive = Color.FromArgb(20, 100, 20)
            ' Without this assignment, the goal would be drawn with the floor's pink diffuse (250,
            ' 200, 200) and emissive (80, 60, 60), because the device still holds the floor
            ' material at this point.
            direct3DDevice_.Material = mtrl
            ' The goal's origin is at x -20 on row z -26. Wall origins on that row are at x -22.5
            ' and -17, so the goal sits between them.
            mtrl2.Translate(-20, 0, -26)
            ' The goal's World is (-20, 0, -26). Its y is 0, like every wall origin, while the
            ' floor sits one unit lower.
            direct3DDevice_.Transform.World = mtrl2
            ' meshgoal is the same object the second maze draws at (-26, 0, -45). Only its World
            ' position and material fields differ between the two mazes.
            meshgoal.DrawSubset(0)

            ' One wall color shared by all 473 wall meshes of this maze; a per-wall color would
            ' need a new material assignment before that wall. Ambient stays (250, 200, 200) from
            ' the floor.
            mtrl.Diffuse = Color.FromArgb(90, 50, 40)
            ' Worked example: a wall face turned straight toward the light at d = 3.33 (factor
            ' 1.0) gets diffuse of about (19, 11, 12) and light ambient of about (54, 43, 59).
            ' Added to this emissive (90, 20, 40), that gives about (163, 74, 111) before any
            ' device ambient. Beyond 20 units only (90, 20, 40) remains.
            mtrl.Emissive = Color.FromArgb(90, 20, 40)
            ' This one assignment serves mesh1 through mesh473. No later line in this block
            ' assigns a material. To give a single wall its own color, set mtrl and assign it
            ' before that wall's DrawSubset, then assign the wall material again before the next
            ' wall.
            direct3DDevice_.Material = mtrl

            ' Walls are laid out in rows, one unit apart in z, running from z 50 down to z -50.
            ' Within each row, x increases. Each mesh is only translated, never scaled or rotated,
            ' so a wall's length and facing come from the mesh itself. Rows 50 to 36 each hold a
            ' single mesh at x 0.
            mtrl2.Translate(0, 0, 50)
            ' The first wall's origin is at the maze's north end, z 50. The light sits two units
            ' higher, so it reaches this origin only while the horizontal distance from (camp_x,
            ' camp_z) to (0, 50) is under about 19.9 units, since sqrt(19.9² + 2²) is about 20.
            direct3DDevice_.Transform.World = mtrl2
            ' Every wall follows the same three steps: Translate, assign World, DrawSubset.
            ' Because Translate replaces the matrix, the order of the walls does not change where
            ' they appear. Leaving out the World assignment would draw that mesh at the previous
            ' wall's position.
            mesh1.DrawSubset(0)
            ' Rows 49 to 36 repeat the same three lines, and only z drops by one each time. mesh2
            ' to mesh15 therefore form a straight column at x 0 together with mesh1. Moving the
            ' column sideways means giving all fifteen Translate calls the same new x.
            mtrl2.Translate(0, 0, 49)
            direct3DDevice_.Transform.World = mtrl2
            mesh2.DrawSubset(0)
            mtrl2.Translate(0, 0, 48)
            direct3DDevice_.Transform.World = mtrl2
            mesh3.DrawSubset(0)
            mtrl2.Translate(0, 0, 47)
            direct3DDevice_.Transform.World = mtrl2
            mesh4.DrawSubset(0)
            mtrl2.Translate(0, 0, 46)
            direct3DDevice_.Transform.World = mtrl2
            mesh5.DrawSubset(0)
            mtrl2.Translate(0, 0, 45)
            direct3DDevice_.Transform.World = mtrl2
            mesh6.DrawSubset(0)
            mtrl2.Translate(0, 0, 44)
            direct3DDevice_.Transform.World = mtrl2
            mesh7.DrawSubset(0)
            ' In the northern column, the mesh number plus z is always 51: mesh1 at 50, mesh8 at
            ' 43 and mesh15 at 36. This is a quick check that no line was skipped or doubled when
            ' editing.
            mtrl2.Translate(0, 0, 43)
            direct3DDevice_.Transform.World = mtrl2
            mesh8.DrawSubset(0)
            mtrl2.Translate(0, 0, 42)
            direct3DDevice_.Transform.World = mtrl2
            mesh9.DrawSubset(0)
            mtrl2.Translate(0, 0, 41)
            direct3DDevice_.Transform.World = mtrl2
            mesh10.DrawSubset(0)
            mtrl2.Translate(0, 0, 40)
            direct3DDevice_.Transform.World = mtrl2
            mesh11.DrawSubset(0)
            mtrl2.Translate(0, 0, 39)
            direct3DDevice_.Transform.World = mtrl2
            mesh12.DrawSubset(0)
            mtrl2.Translate(0, 0, 38)
            direct3DDevice_.Transform.World = mtrl2
            mesh13.DrawSubset(0)
            mtrl2.Translate(0, 0, 37)
            direct3DDevice_.Transform.World = mtrl2
            mesh14.DrawSubset(0)
            ' mesh15 at z 36 closes the column. At z 35 the row jumps to two origins 54 units
            ' apart, at x -19 and x 35, and nothing is drawn at x 0.
            mtrl2.Translate(0, 0, 36)
            direct3DDevice_.Transform.World = mtrl2
            mesh15.DrawSubset(0)
            ' From row 35 on, rows hold more than one wall. Row 35 has origins at x -19 and x 35.
            mtrl2.Translate(-19, 0, 35)
            direct3DDevice_.Transform.World = mtrl2
            mesh16.DrawSubset(0)
            ' Row 35's eastern origin is 35 units east of x 0, and its western one is 19 units
            ' west. The row is therefore not centred on the column above it.
            mtrl2.Translate(35, 0, 35)
            direct3DDevice_.Transform.World = mtrl2
            mesh17.DrawSubset(0)
            ' Rows 34 to 31 keep x -19 and x 35 and add a third origin at x 16, giving three walls
            ' per row. These are mesh18 to mesh20, mesh21 to mesh23, mesh24 to mesh26 and mesh27
            ' to mesh29.
            mtrl2.Translate(-19, 0, 34)
            direct3DDevice_.Transform.World = mtrl2
            mesh18.DrawSubset(0)
            mtrl2.Translate(16, 0, 34)
            direct3DDevice_.Transform.World = mtrl2
            mesh19.DrawSubset(0)
            mtrl2.Translate(35, 0, 34)
            direct3DDevice_.Transform.World = mtrl2
            mesh20.DrawSubset(0)
            mtrl2.Translate(-19, 0, 33)
            direct3DDevice_.Transform.World = mtrl2
            mesh21.DrawSubset(0)
            mtrl2.Translate(16, 0, 33)
            direct3DDevice_.Transform.World = mtrl2
            mesh22.DrawSubset(0)
            mtrl2.Translate(35, 0, 33)
            direct3DDevice_.Transform.World = mtrl2
            mesh23.DrawSubset(0)
            mtrl2.Translate(-19, 0, 32)
            direct3DDevice_.Transform.World = mtrl2
            mesh24.DrawSubset(0)
            mtrl2.Translate(16, 0, 32)
            direct3DDevice_.Transform.World = mtrl2
            mesh25.DrawSubset(0)
            mtrl2.Translate(35, 0, 32)
            direct3DDevice_.Transform.World = mtrl2
            mesh26.DrawSubset(0)
            ' Row 31 is the last row whose western origin is x -19. At row 30 the western origin
            ' moves seven units further west, to x -26.
            mtrl2.Translate(-19, 0, 31)
            direct3DDevice_.Transform.World = mtrl2
            mesh27.DrawSubset(0)
            mtrl2.Translate(16, 0, 31)
            direct3DDevice_.Transform.World = mtrl2
            mesh28.DrawSubset(0)
            mtrl2.Translate(35, 0, 31)
            direct3DDevice_.Transform.World = mtrl2
            mesh29.DrawSubset(0)
            ' Row 30 is the first row with an origin at x -26, and the first with a half-unit x
            ' (37.5). Offsets in both mazes are multiples of 0.5.
            mtrl2.Translate(-26, 0, 30)
            direct3DDevice_.Transform.World = mtrl2
            mesh30.DrawSubset(0)
            ' x 16 carries on from rows 34 to 31. In this row the eastern origin moves 2.5 units,
            ' from 35 to 37.5.
            mtrl2.Translate(16, 0, 30)
            direct3DDevice_.Transform.World = mtrl2
            mesh31.DrawSubset(0)
            mtrl2.Translate(37.5, 0, 30)
            direct3DDevice_.Transform.World = mtrl2
            mesh32.DrawSubset(0)
            ' Rows 29 to 26 share one set of five x values: -26, 3, 13, 21.5 and 37.5. They use
            ' mesh33 to mesh52, five meshes per row. The x 16 origin of the rows above does not
            ' continue here.
            mtrl2.Translate(-26, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh33.DrawSubset(0)
            mtrl2.Translate(3, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh34.DrawSubset(0)
            ' Read west to east, the gaps between origins in rows 29 to 26 are 29, 10, 8.5 and 16
            ' units. The widest gap is the one between x -26 and x 3.
            mtrl2.Translate(13, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh35.DrawSubset(0)
            mtrl2.Translate(21.5, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh36.DrawSubset(0)
            mtrl2.Translate(37.5, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh37.DrawSubset(0)
            mtrl2.Translate(-26, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh38.DrawSubset(0)
            mtrl2.Translate(3, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh39.DrawSubset(0)
            mtrl2.Translate(13, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh40.DrawSubset(0)
            mtrl2.Translate(21.5, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh41.DrawSubset(0)
            mtrl2.Translate(37.5, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh42.DrawSubset(0)
            ' For rows 29 to 26, the first mesh of row z is 33 + 5 × (29 − z). For row 27 that
            ' gives 43, which matches this line, and for row 26 it gives 48.
            mtrl2.Translate(-26, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh43.DrawSubset(0)
            mtrl2.Translate(3, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh44.DrawSubset(0)
            mtrl2.Translate(13, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh45.DrawSubset(0)
            mtrl2.Translate(21.5, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh46.DrawSubset(0)
            mtrl2.Translate(37.5, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh47.DrawSubset(0)
            mtrl2.Translate(-26, 0, 26)
            direct3DDevice_.Transform.World = mtrl2
            mesh48.DrawSubset(0)
            mtrl2.Translate(3, 0, 26)
            direct3DDevice_.Transform.World = mtrl2
            mesh49.DrawSubset(0)
            mtrl2.Translate(13, 0, 26)
            direct3DDevice_.Transform.World = mtrl2
            mesh50.DrawSubset(0)
            mtrl2.Translate(21.5, 0, 26)
            direct3DDevice_.Transform.World = mtrl2
            mesh51.DrawSubset(0)
            mtrl2.Translate(37.5, 0, 26)
            direct3DDevice_.Transform.World = mtrl2
            mesh52.DrawSubset(0)
            ' Row 25 moves the western origin out to x -37. The rows below keep pushing the
            ' western edge further out.
            mtrl2.Translate(-37, 0, 25)
            direct3DDevice_.Transform.World = mtrl2
            mesh53.DrawSubset(0)
            ' Row 25 keeps only x 13 and x 37.5 from the rows above. Its four origins are -37,
            ' -12.5, 13 and 37.5, so the central origins at 3 and 21.5 end at row 26.
            mtrl2.Translate(-12.5, 0, 25)
            direct3DDevice_.Transform.World = mtrl2
            mesh54.DrawSubset(0)
            mtrl2.Translate(13, 0, 25)
            direct3DDevice_.Transform.World = mtrl2
            mesh55.DrawSubset(0)
            mtrl2.Translate(37.5, 0, 25)
            direct3DDevice_.Transform.World = mtrl2
            mesh56.DrawSubset(0)
            ' Rows 24 to 21 share seven x values: -37, -20.5, -12.5, -4, 3, 13 and 35. They are
            ' drawn by mesh57 to mesh84, seven per row. Row 24 brings the eastern origin back to
            ' 35, last used in rows 35 to 31.
            mtrl2.Translate(-37, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh57.DrawSubset(0)
            mtrl2.Translate(-20.5, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh58.DrawSubset(0)
            mtrl2.Translate(-12.5, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh59.DrawSubset(0)
            ' Within row 24, x -4 and the next origin, x 3, are 7 units apart, the closest pair in
            ' the row. The other gaps are 16.5, 8, 8.5, 10 and 22.
            mtrl2.Translate(-4, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh60.DrawSubset(0)
            mtrl2.Translate(3, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh61.DrawSubset(0)
            mtrl2.Translate(13, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh62.DrawSubset(0)
            mtrl2.Translate(35, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh63.DrawSubset(0)
            mtrl2.Translate(-37, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh64.DrawSubset(0)
            mtrl2.Translate(-20.5, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh65.DrawSubset(0)
            mtrl2.Translate(-12.5, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh66.DrawSubset(0)
            mtrl2.Translate(-4, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh67.DrawSubset(0)
            mtrl2.Translate(3, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh68.DrawSubset(0)
            mtrl2.Translate(13, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh69.DrawSubset(0)
            mtrl2.Translate(35, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh70.DrawSubset(0)
            ' The first mesh of row z is 57 + 7 × (24 − z) for rows 24 to 21. For row 22 that
            ' gives 71, matching this line.
            mtrl2.Translate(-37, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh71.DrawSubset(0)
            mtrl2.Translate(-20.5, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh72.DrawSubset(0)
            mtrl2.Translate(-12.5, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh73.DrawSubset(0)
            mtrl2.Translate(-4, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh74.DrawSubset(0)
            mtrl2.Translate(3, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh75.DrawSubset(0)
            mtrl2.Translate(13, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh76.DrawSubset(0)
            mtrl2.Translate(35, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh77.DrawSubset(0)
            mtrl2.Translate(-37, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh78.DrawSubset(0)
            mtrl2.Translate(-20.5, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh79.DrawSubset(0)
            mtrl2.Translate(-12.5, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh80.DrawSubset(0)
            mtrl2.Translate(-4, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh81.DrawSubset(0)
            mtrl2.Translate(3, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh82.DrawSubset(0)
            mtrl2.Translate(13, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh83.DrawSubset(0)
            mtrl2.Translate(35, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh84.DrawSubset(0)
            ' Row 20 drops to four origins: -37, -20.5, -4 and 35. The x values -12.5, 3 and 13
            ' from the rows above do not continue here.
            mtrl2.Translate(-37, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh85.DrawSubset(0)
            mtrl2.Translate(-20.5, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh86.DrawSubset(0)
            mtrl2.Translate(-4, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh87.DrawSubset(0)
            mtrl2.Translate(35, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh88.DrawSubset(0)
            ' Rows 19 to 17 share five x values: -37, -17.5, -4.5, 8 and 32. They use mesh89 to
            ' mesh103. x -4.5 sits half a unit west of the -4 used in rows 24 to 20.
            mtrl2.Translate(-37, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh89.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh90.DrawSubset(0)
            mtrl2.Translate(-4.5, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh91.DrawSubset(0)
            mtrl2.Translate(8, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh92.DrawSubset(0)
            mtrl2.Translate(32, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh93.DrawSubset(0)
            mtrl2.Translate(-37, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh94.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh95.DrawSubset(0)
            mtrl2.Translate(-4.5, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh96.DrawSubset(0)
            mtrl2.Translate(8, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh97.DrawSubset(0)
            mtrl2.Translate(32, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh98.DrawSubset(0)
            mtrl2.Translate(-37, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh99.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh100.DrawSubset(0)
            mtrl2.Translate(-4.5, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh101.DrawSubset(0)
            mtrl2.Translate(8, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh102.DrawSubset(0)
            mtrl2.Translate(32, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh103.DrawSubset(0)
            ' Row 16 is rows 19 to 17 without the x -17.5 origin, which leaves four walls. It is
            ' also the last row whose western origin is x -37, a value that has held since row 25.
            mtrl2.Translate(-37, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh104.DrawSubset(0)
            mtrl2.Translate(-4.5, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh105.DrawSubset(0)
            mtrl2.Translate(8, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh106.DrawSubset(0)
            mtrl2.Translate(32, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh107.DrawSubset(0)
            ' Row 15 moves the western origin 2.5 units east, to -34.5, and the eastern origin to
            ' 34.5. The outermost origins of this row are therefore symmetric about x 0.
            mtrl2.Translate(-34.5, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh108.DrawSubset(0)
            mtrl2.Translate(-15, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh109.DrawSubset(0)
            mtrl2.Translate(-4.5, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh110.DrawSubset(0)
            mtrl2.Translate(10, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh111.DrawSubset(0)
            mtrl2.Translate(34.5, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh112.DrawSubset(0)
            ' Row 14 has six origins. It is the row 15 set with -4.5 replaced by -2.5, plus a new
            ' origin at x 15.5.
            mtrl2.Translate(-34.5, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh113.DrawSubset(0)
            mtrl2.Translate(-15, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh114.DrawSubset(0)
            mtrl2.Translate(-2.5, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh115.DrawSubset(0)
            mtrl2.Translate(10, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh116.DrawSubset(0)
            mtrl2.Translate(15.5, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh117.DrawSubset(0)
            mtrl2.Translate(34.5, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh118.DrawSubset(0)
            ' From row 13 the western origin is at x -43.5.
            mtrl2.Translate(-43.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh119.DrawSubset(0)
            ' Row 13 keeps every x of row 14 except the western origin, which jumps from -34.5 to
            ' -43.5. It also adds x -24, giving seven walls, mesh119 to mesh125.
            mtrl2.Translate(-24, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh120.DrawSubset(0)
            mtrl2.Translate(-15, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh121.DrawSubset(0)
            mtrl2.Translate(-2.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh122.DrawSubset(0)
            mtrl2.Translate(10, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh123.DrawSubset(0)
            mtrl2.Translate(15.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh124.DrawSubset(0)
            mtrl2.Translate(34.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh125.DrawSubset(0)
            mtrl2.Translate(-43.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh126.DrawSubset(0)
            ' Row 12 adds x -33 to row 13's set, giving eight origins. That is more than any row
            ' from z 50 down to here.
            mtrl2.Translate(-33, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh127.DrawSubset(0)
            mtrl2.Translate(-24, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh128.DrawSubset(0)
            mtrl2.Translate(-15, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh129.DrawSubset(0)
            mtrl2.Translate(-2.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh130.DrawSubset(0)
            mtrl2.Translate(10, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh131.DrawSubset(0)
            mtrl2.Translate(15.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh132.DrawSubset(0)
            mtrl2.Translate(34.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh133.DrawSubset(0)
            mtrl2.Translate(-43.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh134.DrawSubset(0)
            mtrl2.Translate(-33, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh135.DrawSubset(0)
            mtrl2.Translate(-24, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh136.DrawSubset(0)
            ' Row 11 replaces row 12's -15 and -2.5 with a single origin at x 0. This is the first
            ' wall at x 0 outside the single columns. x 0 appears again from row -7.
            mtrl2.Translate(0, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh137.DrawSubset(0)
            mtrl2.Translate(10, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh138.DrawSubset(0)
            mtrl2.Translate(15.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh139.DrawSubset(0)
            mtrl2.Translate(34.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh140.DrawSubset(0)
            mtrl2.Translate(-43.5, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh141.DrawSubset(0)
            mtrl2.Translate(-33, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh142.DrawSubset(0)
            ' Row 10 moves the eastern origin from 34.5 to 37 and introduces x -11 and x -5. x -11
            ' continues through row 6, and x -5 through row 5.
            mtrl2.Translate(-22.5, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh143.DrawSubset(0)
            mtrl2.Translate(-11, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh144.DrawSubset(0)
            mtrl2.Translate(-5, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh145.DrawSubset(0)
            mtrl2.Translate(15.5, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh146.DrawSubset(0)
            mtrl2.Translate(37, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh147.DrawSubset(0)
            mtrl2.Translate(-43.5, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh148.DrawSubset(0)
            mtrl2.Translate(-33, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh149.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh150.DrawSubset(0)
            mtrl2.Translate(-11, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh151.DrawSubset(0)
            mtrl2.Translate(-5, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh152.DrawSubset(0)
            ' Row 9 has eight origins. It adds x -0.5 and moves row 10's 15.5 to 12.5. The pair at
            ' -5 and -0.5 is only 4.5 units apart.
            mtrl2.Translate(-0.5, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh153.DrawSubset(0)
            mtrl2.Translate(12.5, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh154.DrawSubset(0)
            mtrl2.Translate(37, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh155.DrawSubset(0)
            ' Row 8 reaches x -46.5, the lowest x of any wall origin in this maze. The highest x
            ' is 37.5, so wall origins here span 84 units in x.
            mtrl2.Translate(-46.5, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh156.DrawSubset(0)
            ' Row 8 drops x -22.5 but keeps -33, -11, -5, -0.5, 12.5 and 37 from row 9. With the
            ' new western origin at -46.5, that makes seven walls.
            mtrl2.Translate(-33, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh157.DrawSubset(0)
            mtrl2.Translate(-11, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh158.DrawSubset(0)
            mtrl2.Translate(-5, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh159.DrawSubset(0)
            mtrl2.Translate(-0.5, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh160.DrawSubset(0)
            mtrl2.Translate(12.5, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh161.DrawSubset(0)
            mtrl2.Translate(37, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh162.DrawSubset(0)
            mtrl2.Translate(-46.5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh163.DrawSubset(0)
            ' Row 7's two western origins, -46.5 and -33.5, are 13 units apart. x -33.5 is half a
            ' unit west of the -33 used in rows 12 to 8.
            mtrl2.Translate(-33.5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh164.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh165.DrawSubset(0)
            ' Rows 7 and 6 have nine origins each and share their first six x values: -46.5,
            ' -33.5, -22.5, -17.5, -11 and -5. They differ only toward the east, where row 7 has
            ' -0.5 and 12.5 and row 6 has -1.5 and 14. Both end at 37.
            mtrl2.Translate(-17.5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh166.DrawSubset(0)
            mtrl2.Translate(-11, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh167.DrawSubset(0)
            mtrl2.Translate(-5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh168.DrawSubset(0)
            mtrl2.Translate(-0.5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh169.DrawSubset(0)
            mtrl2.Translate(12.5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh170.DrawSubset(0)
            mtrl2.Translate(37, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh171.DrawSubset(0)
            ' mesh172 to mesh180 form row 6. The first mesh number, 172, is 163 + 9 because row 7
            ' also holds nine walls.
            mtrl2.Translate(-46.5, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh172.DrawSubset(0)
            mtrl2.Translate(-33.5, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh173.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh174.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh175.DrawSubset(0)
            mtrl2.Translate(-11, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh176.DrawSubset(0)
            mtrl2.Translate(-5, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh177.DrawSubset(0)
            mtrl2.Translate(-1.5, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh178.DrawSubset(0)
            mtrl2.Translate(14, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh179.DrawSubset(0)
            mtrl2.Translate(37, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh180.DrawSubset(0)
            mtrl2.Translate(-46.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh181.DrawSubset(0)
            ' Row 5 is one of the busiest rows in this maze, with eleven wall origins, from x
            ' -46.5 to 37.
            mtrl2.Translate(-38.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh182.DrawSubset(0)
            ' Row 5 adds x -38.5 and -27.5 in the west and packs -1.5, 2.5 and 7.5 between -5 and
            ' 37 in the east. From 7.5 to 37 there is a 29.5-unit stretch with no origin.
            mtrl2.Translate(-27.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh183.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh184.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh185.DrawSubset(0)
            mtrl2.Translate(-9, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh186.DrawSubset(0)
            mtrl2.Translate(-5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh187.DrawSubset(0)
            mtrl2.Translate(-1.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh188.DrawSubset(0)
            mtrl2.Translate(2.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh189.DrawSubset(0)
            mtrl2.Translate(7.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh190.DrawSubset(0)
            mtrl2.Translate(37, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh191.DrawSubset(0)
            ' Row 4 holds twelve origins, mesh192 to mesh203. That is one more than row 5 and ties
            ' with row 3 for the most in this maze. Its eastern origin moves in from 37 to 33.
            mtrl2.Translate(-46.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh192.DrawSubset(0)
            mtrl2.Translate(-38.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh193.DrawSubset(0)
            mtrl2.Translate(-32.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh194.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh195.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh196.DrawSubset(0)
            ' x -13 first appears here and stays through row 1. x -9 appears in every row from 5
            ' to 1.
            mtrl2.Translate(-13, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh197.DrawSubset(0)
            mtrl2.Translate(-9, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh198.DrawSubset(0)
            mtrl2.Translate(-1.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh199.DrawSubset(0)
            mtrl2.Translate(2.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh200.DrawSubset(0)
            mtrl2.Translate(7.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh201.DrawSubset(0)
            mtrl2.Translate(12.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh202.DrawSubset(0)
            mtrl2.Translate(33, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh203.DrawSubset(0)
            ' Row 3 also has twelve origins, mesh204 to mesh215. It matches row 4 except that it
            ' uses -20 instead of -17.5 and -3.5 instead of -1.5.
            mtrl2.Translate(-46.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh204.DrawSubset(0)
            mtrl2.Translate(-38.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh205.DrawSubset(0)
            mtrl2.Translate(-32.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh206.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh207.DrawSubset(0)
            mtrl2.Translate(-20, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh208.DrawSubset(0)
            mtrl2.Translate(-13, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh209.DrawSubset(0)
            mtrl2.Translate(-9, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh210.DrawSubset(0)
            mtrl2.Translate(-3.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh211.DrawSubset(0)
            mtrl2.Translate(2.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh212.DrawSubset(0)
            mtrl2.Translate(7.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh213.DrawSubset(0)
            mtrl2.Translate(12.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh214.DrawSubset(0)
            mtrl2.Translate(33, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh215.DrawSubset(0)
            ' Row 2 is the last row whose western origin is x -46.5, a value held since row 8. It
            ' has ten origins, mesh216 to mesh225.
            mtrl2.Translate(-46.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh216.DrawSubset(0)
            mtrl2.Translate(-32.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh217.DrawSubset(0)
            mtrl2.Translate(-20, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh218.DrawSubset(0)
            mtrl2.Translate(-13, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh219.DrawSubset(0)
            mtrl2.Translate(-9, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh220.DrawSubset(0)
            mtrl2.Translate(-4.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh221.DrawSubset(0)
            ' x 3.5 replaces the 2.5 of rows 5 to 3. With x -4.5 just before it, this leaves an
            ' 8-unit gap around x 0 in rows 2 and 1.
            mtrl2.Translate(3.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh222.DrawSubset(0)
            mtrl2.Translate(7.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh223.DrawSubset(0)
            mtrl2.Translate(12.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh224.DrawSubset(0)
            mtrl2.Translate(33, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh225.DrawSubset(0)
            ' Row 1 keeps row 2's eight eastern values, from -20 to 33. It replaces the two
            ' western ones, -46.5 and -32.5, with -43 and -30.
            mtrl2.Translate(-43, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh226.DrawSubset(0)
            mtrl2.Translate(-30, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh227.DrawSubset(0)
            mtrl2.Translate(-20, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh228.DrawSubset(0)
            mtrl2.Translate(-13, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh229.DrawSubset(0)
            mtrl2.Translate(-9, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh230.DrawSubset(0)
            mtrl2.Translate(-4.5, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh231.DrawSubset(0)
            mtrl2.Translate(3.5, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh232.DrawSubset(0)
            mtrl2.Translate(7.5, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh233.DrawSubset(0)
            mtrl2.Translate(12.5, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh234.DrawSubset(0)
            mtrl2.Translate(33, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh235.DrawSubset(0)
            ' Row 0 holds walls at x -43, -30, -20, 12.5 and 35.5. No origin lies between x -20
            ' and 12.5 on this row.
            mtrl2.Translate(-43, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh236.DrawSubset(0)
            mtrl2.Translate(-30, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh237.DrawSubset(0)
            mtrl2.Translate(-20, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh238.DrawSubset(0)
            mtrl2.Translate(12.5, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh239.DrawSubset(0)
            ' x 35.5 starts here. It is the eastern origin of every row from 0 to -10.
            mtrl2.Translate(35.5, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh240.DrawSubset(0)
            ' x -43, the western origin since row 1, continues as the western origin through row
            ' -6. Row -1 has six origins, mesh241 to mesh246.
            mtrl2.Translate(-43, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh241.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh242.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh243.DrawSubset(0)
            mtrl2.Translate(-8.5, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh244.DrawSubset(0)
            mtrl2.Translate(11, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh245.DrawSubset(0)
            mtrl2.Translate(35.5, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh246.DrawSubset(0)
            ' Rows -2 to -5 have eight origins each and share their five western x values: -43,
            ' -32.5, -27.5, -22.5 and -17.5. After the first gap of 10.5, these are five units
            ' apart. The rows differ only in the two values before 35.5.
            mtrl2.Translate(-43, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh247.DrawSubset(0)
            mtrl2.Translate(-32.5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh248.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh249.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh250.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh251.DrawSubset(0)
            mtrl2.Translate(-8.5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh252.DrawSubset(0)
            mtrl2.Translate(11, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh253.DrawSubset(0)
            mtrl2.Translate(35.5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh254.DrawSubset(0)
            mtrl2.Translate(-43, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh255.DrawSubset(0)
            mtrl2.Translate(-32.5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh256.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh257.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh258.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh259.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh260.DrawSubset(0)
            ' Rows -3 and -4 are identical, drawn by mesh255 to mesh262 and mesh263 to mesh270.
            ' Row -5 then moves this x 10 origin to 7.5.
            mtrl2.Translate(10, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh261.DrawSubset(0)
            mtrl2.Translate(35.5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh262.DrawSubset(0)
            mtrl2.Translate(-43, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh263.DrawSubset(0)
            mtrl2.Translate(-32.5, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh264.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh265.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh266.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh267.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh268.DrawSubset(0)
            mtrl2.Translate(10, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh269.DrawSubset(0)
            mtrl2.Translate(35.5, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh270.DrawSubset(0)
            mtrl2.Translate(-43, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh271.DrawSubset(0)
            mtrl2.Translate(-32.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh272.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh273.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh274.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh275.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh276.DrawSubset(0)
            mtrl2.Translate(7.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh277.DrawSubset(0)
            mtrl2.Translate(35.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh278.DrawSubset(0)
            ' Row -6 keeps only -43, -22.5 and -7.5 of the western values and adds x 12 and x
            ' 17.5. With 35.5 that makes six walls.
            mtrl2.Translate(-43, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh279.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh280.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh281.DrawSubset(0)
            mtrl2.Translate(12, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh282.DrawSubset(0)
            mtrl2.Translate(17.5, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh283.DrawSubset(0)
            mtrl2.Translate(35.5, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh284.DrawSubset(0)
            ' Rows -7 to -9 share ten origins: -40.5, -27.5, -22.5, -15, -7.5, 0, 7, 12, 17.5 and
            ' 35.5. They are drawn by mesh285 to mesh314. x -40.5 stays the western origin down to
            ' row -17.
            mtrl2.Translate(-40.5, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh285.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh286.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh287.DrawSubset(0)
            mtrl2.Translate(-15, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh288.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh289.DrawSubset(0)
            ' This x 0 origin is the first at x 0 since row 11's mesh137. x 0 repeats in rows -8
            ' to -10 and again in rows -21 to -24.
            mtrl2.Translate(0, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh290.DrawSubset(0)
            mtrl2.Translate(7, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh291.DrawSubset(0)
            mtrl2.Translate(12, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh292.DrawSubset(0)
            mtrl2.Translate(17.5, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh293.DrawSubset(0)
            mtrl2.Translate(35.5, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh294.DrawSubset(0)
            mtrl2.Translate(-40.5, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh295.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh296.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh297.DrawSubset(0)
            mtrl2.Translate(-15, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh298.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh299.DrawSubset(0)
            mtrl2.Translate(0, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh300.DrawSubset(0)
            mtrl2.Translate(7, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh301.DrawSubset(0)
            mtrl2.Translate(12, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh302.DrawSubset(0)
            mtrl2.Translate(17.5, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh303.DrawSubset(0)
            mtrl2.Translate(35.5, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh304.DrawSubset(0)
            mtrl2.Translate(-40.5, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh305.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh306.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh307.DrawSubset(0)
            mtrl2.Translate(-15, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh308.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh309.DrawSubset(0)
            mtrl2.Translate(0, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh310.DrawSubset(0)
            mtrl2.Translate(7, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh311.DrawSubset(0)
            mtrl2.Translate(12, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh312.DrawSubset(0)
            mtrl2.Translate(17.5, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh313.DrawSubset(0)
            mtrl2.Translate(35.5, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh314.DrawSubset(0)
            ' Row -10 drops -7.5 and 7 from the ten-origin rows above, which leaves seven. It is
            ' the last row whose eastern origin is 35.5.
            mtrl2.Translate(-40.5, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh315.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh316.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh317.DrawSubset(0)
            mtrl2.Translate(-15, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh318.DrawSubset(0)
            mtrl2.Translate(0, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh319.DrawSubset(0)
            mtrl2.Translate(12, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh320.DrawSubset(0)
            mtrl2.Translate(35.5, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh321.DrawSubset(0)
            ' Row -11 moves the eastern origin in to 33, where it stays through row -15. Its
            ' middle origins are -5.5 and 12, which gives six walls.
            mtrl2.Translate(-40.5, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh322.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh323.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh324.DrawSubset(0)
            mtrl2.Translate(-5.5, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh325.DrawSubset(0)
            mtrl2.Translate(12, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh326.DrawSubset(0)
            mtrl2.Translate(33, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh327.DrawSubset(0)
            ' Row -12 has only four origins. The 35 units from -40.5 to -5.5 hold no wall.
            mtrl2.Translate(-40.5, 0, -12)
            direct3DDevice_.Transform.World = mtrl2
            mesh328.DrawSubset(0)
            mtrl2.Translate(-5.5, 0, -12)
            direct3DDevice_.Transform.World = mtrl2
            mesh329.DrawSubset(0)
            mtrl2.Translate(12, 0, -12)
            direct3DDevice_.Transform.World = mtrl2
            mesh330.DrawSubset(0)
            mtrl2.Translate(33, 0, -12)
            direct3DDevice_.Transform.World = mtrl2
            mesh331.DrawSubset(0)
            ' Rows -13 and -14 are identical, with origins at -40.5, -27.5, -8, 12 and 33. They
            ' use mesh332 to mesh336 and mesh337 to mesh341.
            mtrl2.Translate(-40.5, 0, -13)
            direct3DDevice_.Transform.World = mtrl2
            mesh332.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -13)
            direct3DDevice_.Transform.World = mtrl2
            mesh333.DrawSubset(0)
            mtrl2.Translate(-8, 0, -13)
            direct3DDevice_.Transform.World = mtrl2
            mesh334.DrawSubset(0)
            mtrl2.Translate(12, 0, -13)
            direct3DDevice_.Transform.World = mtrl2
            mesh335.DrawSubset(0)
            mtrl2.Translate(33, 0, -13)
            direct3DDevice_.Transform.World = mtrl2
            mesh336.DrawSubset(0)
            mtrl2.Translate(-40.5, 0, -14)
            direct3DDevice_.Transform.World = mtrl2
            mesh337.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -14)
            direct3DDevice_.Transform.World = mtrl2
            mesh338.DrawSubset(0)
            mtrl2.Translate(-8, 0, -14)
            direct3DDevice_.Transform.World = mtrl2
            mesh339.DrawSubset(0)
            mtrl2.Translate(12, 0, -14)
            direct3DDevice_.Transform.World = mtrl2
            mesh340.DrawSubset(0)
            mtrl2.Translate(33, 0, -14)
            direct3DDevice_.Transform.World = mtrl2
            mesh341.DrawSubset(0)
            ' x 12, present in every row from -6 to -14, does not continue into this row. Row -15
            ' has four origins.
            mtrl2.Translate(-40.5, 0, -15)
            direct3DDevice_.Transform.World = mtrl2
            mesh342.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -15)
            direct3DDevice_.Transform.World = mtrl2
            mesh343.DrawSubset(0)
            mtrl2.Translate(-8, 0, -15)
            direct3DDevice_.Transform.World = mtrl2
            mesh344.DrawSubset(0)
            mtrl2.Translate(33, 0, -15)
            direct3DDevice_.Transform.World = mtrl2
            mesh345.DrawSubset(0)
            ' Row -16 moves -8 to -6.5 and the eastern origin to 31.5. The eastern value 31.5
            ' holds through row -19.
            mtrl2.Translate(-40.5, 0, -16)
            direct3DDevice_.Transform.World = mtrl2
            mesh346.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -16)
            direct3DDevice_.Transform.World = mtrl2
            mesh347.DrawSubset(0)
            mtrl2.Translate(-6.5, 0, -16)
            direct3DDevice_.Transform.World = mtrl2
            mesh348.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -16)
            direct3DDevice_.Transform.World = mtrl2
            mesh349.DrawSubset(0)
            ' Row -17 has three origins: -40.5, -1 and 31.5. x -1 continues through row -19.
            mtrl2.Translate(-40.5, 0, -17)
            direct3DDevice_.Transform.World = mtrl2
            mesh350.DrawSubset(0)
            mtrl2.Translate(-1, 0, -17)
            direct3DDevice_.Transform.World = mtrl2
            mesh351.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -17)
            direct3DDevice_.Transform.World = mtrl2
            mesh352.DrawSubset(0)
            ' Row -18 has its western origin at x -45.5.
            mtrl2.Translate(-45.5, 0, -18)
            direct3DDevice_.Transform.World = mtrl2
            mesh353.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -18)
            direct3DDevice_.Transform.World = mtrl2
            mesh354.DrawSubset(0)
            ' x -17 starts here and continues through row -21. Row -18 has five origins, mesh353
            ' to mesh357.
            mtrl2.Translate(-17, 0, -18)
            direct3DDevice_.Transform.World = mtrl2
            mesh355.DrawSubset(0)
            mtrl2.Translate(-1, 0, -18)
            direct3DDevice_.Transform.World = mtrl2
            mesh356.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -18)
            direct3DDevice_.Transform.World = mtrl2
            mesh357.DrawSubset(0)
            ' x -45.5 stays the western origin from row -18 to row -23. Row -19 adds -37.5 between
            ' it and -27.5.
            mtrl2.Translate(-45.5, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh358.DrawSubset(0)
            mtrl2.Translate(-37.5, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh359.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh360.DrawSubset(0)
            mtrl2.Translate(-17, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh361.DrawSubset(0)
            mtrl2.Translate(-1, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh362.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh363.DrawSubset(0)
            mtrl2.Translate(-45.5, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh364.DrawSubset(0)
            mtrl2.Translate(-37.5, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh365.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh366.DrawSubset(0)
            mtrl2.Translate(-17, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh367.DrawSubset(0)
            ' x -11 starts here and appears in every row down to -26.
            mtrl2.Translate(-11, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh368.DrawSubset(0)
            mtrl2.Translate(5.5, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh369.DrawSubset(0)
            ' The eastern origin steps out to x 36 here and stays there through row -25.
            mtrl2.Translate(36, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh370.DrawSubset(0)
            ' Row -21 holds eleven origins, mesh371 to mesh381, the most of any row south of z 0
            ' in this maze. The values -5.5, 0, 5.5, 12 and 18.5 start here and repeat in rows -22
            ' to -24.
            mtrl2.Translate(-45.5, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh371.DrawSubset(0)
            mtrl2.Translate(-37.5, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh372.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh373.DrawSubset(0)
            mtrl2.Translate(-17, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh374.DrawSubset(0)
            mtrl2.Translate(-11, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh375.DrawSubset(0)
            mtrl2.Translate(-5.5, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh376.DrawSubset(0)
            ' From x -11 to 18.5, the origins sit at -11, -5.5, 0, 5.5, 12 and 18.5. That is three
            ' steps of 5.5 followed by two of 6.5.
            mtrl2.Translate(0, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh377.DrawSubset(0)
            mtrl2.Translate(5.5, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh378.DrawSubset(0)
            mtrl2.Translate(12, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh379.DrawSubset(0)
            mtrl2.Translate(18.5, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh380.DrawSubset(0)
            mtrl2.Translate(36, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh381.DrawSubset(0)
            ' Row -22 replaces row -21's -27.5 and -17 with a single origin at x -30, leaving ten
            ' walls.
            mtrl2.Translate(-45.5, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh382.DrawSubset(0)
            mtrl2.Translate(-37.5, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh383.DrawSubset(0)
            mtrl2.Translate(-30, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh384.DrawSubset(0)
            mtrl2.Translate(-11, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh385.DrawSubset(0)
            mtrl2.Translate(-5.5, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh386.DrawSubset(0)
            mtrl2.Translate(0, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh387.DrawSubset(0)
            mtrl2.Translate(5.5, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh388.DrawSubset(0)
            mtrl2.Translate(12, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh389.DrawSubset(0)
            mtrl2.Translate(18.5, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh390.DrawSubset(0)
            mtrl2.Translate(36, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh391.DrawSubset(0)
            ' Row -23 drops -37.5 and adds -27.5 and -19.5. Rows -23 and -24 differ only in their
            ' western origin, -45.5 against -40.5.
            mtrl2.Translate(-45.5, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh392.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh393.DrawSubset(0)
            mtrl2.Translate(-19.5, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh394.DrawSubset(0)
            mtrl2.Translate(-11, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh395.DrawSubset(0)
            mtrl2.Translate(-5.5, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh396.DrawSubset(0)
            mtrl2.Translate(0, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh397.DrawSubset(0)
            mtrl2.Translate(5.5, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh398.DrawSubset(0)
            mtrl2.Translate(12, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh399.DrawSubset(0)
            mtrl2.Translate(18.5, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh400.DrawSubset(0)
            mtrl2.Translate(36, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh401.DrawSubset(0)
            mtrl2.Translate(-40.5, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh402.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh403.DrawSubset(0)
            mtrl2.Translate(-19.5, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh404.DrawSubset(0)
            mtrl2.Translate(-11, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh405.DrawSubset(0)
            mtrl2.Translate(-5.5, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh406.DrawSubset(0)
            mtrl2.Translate(0, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh407.DrawSubset(0)
            mtrl2.Translate(5.5, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh408.DrawSubset(0)
            mtrl2.Translate(12, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh409.DrawSubset(0)
            mtrl2.Translate(18.5, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh410.DrawSubset(0)
            mtrl2.Translate(36, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh411.DrawSubset(0)
            ' Row -25 has seven origins. Its x 1 stands where the 0, 5.5, 12 and 18.5 group of the
            ' rows above was.
            mtrl2.Translate(-40.5, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh412.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh413.DrawSubset(0)
            mtrl2.Translate(-20, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh414.DrawSubset(0)
            mtrl2.Translate(-11, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh415.DrawSubset(0)
            mtrl2.Translate(-5.5, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh416.DrawSubset(0)
            mtrl2.Translate(1, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh417.DrawSubset(0)
            mtrl2.Translate(36, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh418.DrawSubset(0)
            ' Row -26 has seven origins, mesh419 to mesh425. Its eastern origin drops to x 27,
            ' which holds through row -29.
            mtrl2.Translate(-40.5, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh419.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh420.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            ' Row -26 is the goal's row. The goal (meshgoal) was drawn earlier at x -20, between
            ' the walls at x -22.5 and x -17.
            mesh421.DrawSubset(0)
            mtrl2.Translate(-17, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh422.DrawSubset(0)
            mtrl2.Translate(-11, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh423.DrawSubset(0)
            mtrl2.Translate(-2.5, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh424.DrawSubset(0)
            mtrl2.Translate(27, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh425.DrawSubset(0)
            ' Row -27 has four origins: -40.5, -17, -2.5 and 27. x -2.5 continues through row -30.
            mtrl2.Translate(-40.5, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh426.DrawSubset(0)
            mtrl2.Translate(-17, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh427.DrawSubset(0)
            mtrl2.Translate(-2.5, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh428.DrawSubset(0)
            mtrl2.Translate(27, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh429.DrawSubset(0)
            ' From row -28 to row -31 the western origin is x -29.5, and each of these rows has
            ' three walls.
            mtrl2.Translate(-29.5, 0, -28)
            direct3DDevice_.Transform.World = mtrl2
            mesh430.DrawSubset(0)
            mtrl2.Translate(-2.5, 0, -28)
            direct3DDevice_.Transform.World = mtrl2
            mesh431.DrawSubset(0)
            mtrl2.Translate(27, 0, -28)
            direct3DDevice_.Transform.World = mtrl2
            mesh432.DrawSubset(0)
            mtrl2.Translate(-29.5, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh433.DrawSubset(0)
            mtrl2.Translate(-2.5, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh434.DrawSubset(0)
            mtrl2.Translate(27, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh435.DrawSubset(0)
            mtrl2.Translate(-29.5, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh436.DrawSubset(0)
            mtrl2.Translate(-2.5, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh437.DrawSubset(0)
            ' x 29.5 becomes the eastern origin here and stays through row -34.
            mtrl2.Translate(29.5, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh438.DrawSubset(0)
            mtrl2.Translate(-29.5, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh439.DrawSubset(0)
            mtrl2.Translate(1, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh440.DrawSubset(0)
            mtrl2.Translate(29.5, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh441.DrawSubset(0)
            ' Rows -32 to -34 hold two origins each, at x -21.5 and x 29.5, 51 units apart.
            mtrl2.Translate(-21.5, 0, -32)
            direct3DDevice_.Transform.World = mtrl2
            mesh442.DrawSubset(0)
            mtrl2.Translate(29.5, 0, -32)
            direct3DDevice_.Transform.World = mtrl2
            mesh443.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, -33)
            direct3DDevice_.Transform.World = mtrl2
            mesh444.DrawSubset(0)
            mtrl2.Translate(29.5, 0, -33)
            direct3DDevice_.Transform.World = mtrl2
            mesh445.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh446.DrawSubset(0)
            mtrl2.Translate(29.5, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh447.DrawSubset(0)
            ' Row -35 moves both origins, west to -24 and east to 32. x -24 stays the western
            ' origin through row -40.
            mtrl2.Translate(-24, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh448.DrawSubset(0)
            mtrl2.Translate(32, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh449.DrawSubset(0)
            mtrl2.Translate(-24, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh450.DrawSubset(0)
            ' Rows -36 to -39 add a middle origin at x 8, which makes three walls per row. They
            ' use mesh450 to mesh461.
            mtrl2.Translate(8, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh451.DrawSubset(0)
            mtrl2.Translate(32, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh452.DrawSubset(0)
            mtrl2.Translate(-24, 0, -37)
            direct3DDevice_.Transform.World = mtrl2
            mesh453.DrawSubset(0)
            mtrl2.Translate(8, 0, -37)
            direct3DDevice_.Transform.World = mtrl2
            mesh454.DrawSubset(0)
            mtrl2.Translate(32, 0, -37)
            direct3DDevice_.Transform.World = mtrl2
            mesh455.DrawSubset(0)
            mtrl2.Translate(-24, 0, -38)
            direct3DDevice_.Transform.World = mtrl2
            mesh456.DrawSubset(0)
            mtrl2.Translate(8, 0, -38)
            direct3DDevice_.Transform.World = mtrl2
            mesh457.DrawSubset(0)
            mtrl2.Translate(32, 0, -38)
            direct3DDevice_.Transform.World = mtrl2
            mesh458.DrawSubset(0)
            mtrl2.Translate(-24, 0, -39)
            direct3DDevice_.Transform.World = mtrl2
            mesh459.DrawSubset(0)
            mtrl2.Translate(8, 0, -39)
            direct3DDevice_.Transform.World = mtrl2
            mesh460.DrawSubset(0)
            mtrl2.Translate(32, 0, -39)
            direct3DDevice_.Transform.World = mtrl2
            mesh461.DrawSubset(0)
            ' Row -40 goes back to two origins, -24 and 29. It is the last row before the single
            ' column at x 0 resumes.
            mtrl2.Translate(-24, 0, -40)
            direct3DDevice_.Transform.World = mtrl2
            mesh462.DrawSubset(0)
            mtrl2.Translate(29, 0, -40)
            direct3DDevice_.Transform.World = mtrl2
            mesh463.DrawSubset(0)
            ' Rows -41 to -50 each hold a single mesh at x 0 again, matching the single column at
            ' the north end of the maze.
            mtrl2.Translate(0, 0, -41)
            direct3DDevice_.Transform.World = mtrl2
            mesh464.DrawSubset(0)
            ' In the southern column, the mesh number plus z is 423 throughout: mesh464 at -41,
            ' mesh465 at -42, and so on to mesh473 at -50.
            mtrl2.Translate(0, 0, -42)
            direct3DDevice_.Transform.World = mtrl2
            mesh465.DrawSubset(0)
            mtrl2.Translate(0, 0, -43)
            direct3DDevice_.Transform.World = mtrl2
            mesh466.DrawSubset(0)
            mtrl2.Translate(0, 0, -44)
            direct3DDevice_.Transform.World = mtrl2
            mesh467.DrawSubset(0)
            mtrl2.Translate(0, 0, -45)
            direct3DDevice_.Transform.World = mtrl2
            mesh468.DrawSubset(0)
            mtrl2.Translate(0, 0, -46)
            direct3DDevice_.Transform.World = mtrl2
            mesh469.DrawSubset(0)
            mtrl2.Translate(0, 0, -47)
            direct3DDevice_.Transform.World = mtrl2
            mesh470.DrawSubset(0)
            mtrl2.Translate(0, 0, -48)
            direct3DDevice_.Transform.World = mtrl2
            mesh471.DrawSubset(0)
            mtrl2.Translate(0, 0, -49)
            direct3DDevice_.Transform.World = mtrl2
            mesh472.DrawSubset(0)
            ' mesh473 is the last wall of this maze. Any meshN with a higher number is used only
            ' by the second maze.
            mtrl2.Translate(0, 0, -50)
            ' This is the last World assignment of the first maze. The device keeps (0, 0, -50) as
            ' its world transform until the next World assignment, which in a later frame is the
            ' floor's or the title text's.
            direct3DDevice_.Transform.World = mtrl2
            ' After this draw, game_aa is still 1. Both following blocks are skipped, and control
            ' goes on to EndScene and Present.
            mesh473.DrawSubset(0)


        End If

        '床を描画マ
        If game_aa = 2 Then

            ' Second maze. This block declares its own Material and Matrix, both starting from
            ' zero. The floor gets exactly the same material and offset as in the first maze.
            Dim mtrl As Material

            ' The floor's fields repeat the first maze's values one by one. The two blocks do not
            ' share a material variable, so a change to the floor's look has to be made in both
            ' places.
            mtrl.Diffuse = Color.FromArgb(250, 200, 200)
            mtrl.Ambient = Color.FromArgb(250, 200, 200)
            mtrl.Emissive = Color.FromArgb(80, 60, 60)
            mtrl.SpecularSharpness = 200
            mtrl.Specular = Color.FromArgb(255, 205, 205)
            ' As in the first maze, this assignment must come before the floor is drawn. Otherwise
            ' the floor would use the last material assigned, such as a wall or title material
            ' from an earlier frame.
            direct3DDevice_.Material = mtrl
            Dim mtrl2 As Matrix
            mtrl2.Translate(0.0F, -1, 0)
            ' Without this World assignment, the floor would take whatever World was assigned
            ' last, for example the (0, 0, -50) left by the final wall of a previous frame.
            direct3DDevice_.Transform.World = mtrl2
            ' The same meshfloor object is drawn in both mazes with the same material, at the same
            ' one-unit drop.
            meshfloor.DrawSubset(0)

            ' &HC8 is 200, so the goal is pure green (0, 200, 0) under direct light.
            mtrl.Diffuse = Color.FromArgb(0, &HC8, 0)
            ' Unlike the first maze, the goal's ambient is set to black here, so ambient light
            ' adds nothing to it and only its diffuse and emissive colors show.
            mtrl.Ambient = Color.FromArgb(0, 0, 0)
            ' The emissive is faint (0, 20, 0). Outside the light's range the goal is close to
            ' black, unlike the bright green goal of the first maze.
            mtrl.Emissive = Color.FromArgb(0, 20, 0)
            ' This switches the device from the floor material to the goal's. Only Diffuse,
            ' Ambient and Emissive changed, so the specular color (255, 205, 205) and sharpness
            ' 200 carry over.
            direct3DDevice_.Material = mtrl
            ' Goal origin at x -26, row z -45. The nearest wall origin on that row is at x -28,
            ' two units west.
            mtrl2.Translate(-26, 0, -45)
            ' The goal's World is (-26, 0, -45). That places it 19 units further south and 6 units
            ' further west than the first maze's goal at (-20, 0, -26).
            direct3DDevice_.Transform.World = mtrl2
            ' The goal's material ambient is black, so within range its color comes from diffuse
            ' and emissive only. For a face turned to the light at factor 1.0, that is about (0,
            ' 43, 0) plus (0, 20, 0), giving (0, 63, 0).
            meshgoal.DrawSubset(0)

            ' Wall material for all 607 walls of this maze. The specular color and sharpness still
            ' come from the floor settings above.
            mtrl.Diffuse = Color.FromArgb(50, 50, 100)
            ' A neutral grey ambient (160, 160, 160) replaces the floor's pink for the walls.
            ' Under the light's ambient (55, 55, 75) at factor 1.0, it adds about (35, 35, 47).
            mtrl.Ambient = Color.FromArgb(160, 160, 160)
            ' With this emissive, walls beyond the 20-unit range still show as dark blue (20, 20,
            ' 100).
            mtrl.Emissive = Color.FromArgb(20, 20, 100)
            ' Worked example for a wall face turned toward the light at factor 1.0: diffuse gives
            ' about (11, 11, 29), light ambient about (35, 35, 47), and emissive (20, 20, 100).
            ' Together that is about (66, 66, 176) before any device ambient.
            direct3DDevice_.Material = mtrl


            ' Same row layout as the first maze: rows one unit apart from z 50 to -50, with x
            ' increasing within each row. Only rows 50 to 43 hold the single mesh at x 0, eight
            ' rows instead of the first maze's fifteen.
            mtrl2.Translate(0, 0, 50)
            ' mesh1 to mesh8 get exactly the same positions here as in the first maze, (0, 0, 50)
            ' down to (0, 0, 43). mesh9 is the first mesh whose position differs between the two
            ' mazes.
            direct3DDevice_.Transform.World = mtrl2
            ' mesh1 to mesh473 are the same objects the first maze draws, placed at different
            ' positions here. Any change to one of these meshes affects both mazes.
            mesh1.DrawSubset(0)
            ' In rows 49 to 43 the mesh number plus z is 51, as in the first maze's northern
            ' column.
            mtrl2.Translate(0, 0, 49)
            direct3DDevice_.Transform.World = mtrl2
            mesh2.DrawSubset(0)
            mtrl2.Translate(0, 0, 48)
            direct3DDevice_.Transform.World = mtrl2
            mesh3.DrawSubset(0)
            mtrl2.Translate(0, 0, 47)
            direct3DDevice_.Transform.World = mtrl2
            mesh4.DrawSubset(0)
            mtrl2.Translate(0, 0, 46)
            direct3DDevice_.Transform.World = mtrl2
            mesh5.DrawSubset(0)
            mtrl2.Translate(0, 0, 45)
            direct3DDevice_.Transform.World = mtrl2
            mesh6.DrawSubset(0)
            mtrl2.Translate(0, 0, 44)
            direct3DDevice_.Transform.World = mtrl2
            mesh7.DrawSubset(0)
            mtrl2.Translate(0, 0, 43)
            direct3DDevice_.Transform.World = mtrl2
            mesh8.DrawSubset(0)
            ' Row 42 is the first row with more than one wall, with origins at x -19.5 and 33.5.
            mtrl2.Translate(-19.5, 0, 42)
            direct3DDevice_.Transform.World = mtrl2
            mesh9.DrawSubset(0)
            ' Row 42's eastern origin is x 33.5, a value used in no other row above z 0 in this
            ' maze. Rows 41 to 38 use 31.5, and rows 37 to 31 use 29.5.
            mtrl2.Translate(33.5, 0, 42)
            direct3DDevice_.Transform.World = mtrl2
            mesh10.DrawSubset(0)
            ' Rows 42 to 39 keep the western origin at x -19.5 and hold two walls each.
            mtrl2.Translate(-19.5, 0, 41)
            direct3DDevice_.Transform.World = mtrl2
            mesh11.DrawSubset(0)
            mtrl2.Translate(31.5, 0, 41)
            direct3DDevice_.Transform.World = mtrl2
            mesh12.DrawSubset(0)
            mtrl2.Translate(-19.5, 0, 40)
            direct3DDevice_.Transform.World = mtrl2
            mesh13.DrawSubset(0)
            mtrl2.Translate(31.5, 0, 40)
            direct3DDevice_.Transform.World = mtrl2
            mesh14.DrawSubset(0)
            mtrl2.Translate(-19.5, 0, 39)
            direct3DDevice_.Transform.World = mtrl2
            mesh15.DrawSubset(0)
            mtrl2.Translate(31.5, 0, 39)
            direct3DDevice_.Transform.World = mtrl2
            mesh16.DrawSubset(0)
            ' From row 38 the western origin moves two units west, to -21.5, and stays there
            ' through row 35. Each of these rows still has two walls.
            mtrl2.Translate(-21.5, 0, 38)
            direct3DDevice_.Transform.World = mtrl2
            mesh17.DrawSubset(0)
            mtrl2.Translate(31.5, 0, 38)
            direct3DDevice_.Transform.World = mtrl2
            mesh18.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, 37)
            direct3DDevice_.Transform.World = mtrl2
            mesh19.DrawSubset(0)
            mtrl2.Translate(29.5, 0, 37)
            direct3DDevice_.Transform.World = mtrl2
            mesh20.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, 36)
            direct3DDevice_.Transform.World = mtrl2
            mesh21.DrawSubset(0)
            mtrl2.Translate(29.5, 0, 36)
            direct3DDevice_.Transform.World = mtrl2
            mesh22.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, 35)
            direct3DDevice_.Transform.World = mtrl2
            mesh23.DrawSubset(0)
            mtrl2.Translate(29.5, 0, 35)
            direct3DDevice_.Transform.World = mtrl2
            mesh24.DrawSubset(0)
            ' Row 34 adds x -2 between -33.5 and 29.5. x -33.5 stays the western origin through
            ' row 30.
            mtrl2.Translate(-33.5, 0, 34)
            direct3DDevice_.Transform.World = mtrl2
            mesh25.DrawSubset(0)
            mtrl2.Translate(-2, 0, 34)
            direct3DDevice_.Transform.World = mtrl2
            mesh26.DrawSubset(0)
            mtrl2.Translate(29.5, 0, 34)
            direct3DDevice_.Transform.World = mtrl2
            mesh27.DrawSubset(0)
            mtrl2.Translate(-33.5, 0, 33)
            direct3DDevice_.Transform.World = mtrl2
            mesh28.DrawSubset(0)
            ' Rows 33 to 31 share six origins: -33.5, -14, -10, -2, 6 and 29.5. They are drawn by
            ' mesh28 to mesh45. Row 30 repeats them except for an eastern 31.5.
            mtrl2.Translate(-14, 0, 33)
            direct3DDevice_.Transform.World = mtrl2
            mesh29.DrawSubset(0)
            ' x -14 and x -10 are four units apart, the closest pair in these rows. The other gaps
            ' are 19.5, 8, 8 and 23.5.
            mtrl2.Translate(-10, 0, 33)
            direct3DDevice_.Transform.World = mtrl2
            mesh30.DrawSubset(0)
            mtrl2.Translate(-2, 0, 33)
            direct3DDevice_.Transform.World = mtrl2
            mesh31.DrawSubset(0)
            mtrl2.Translate(6, 0, 33)
            direct3DDevice_.Transform.World = mtrl2
            mesh32.DrawSubset(0)
            mtrl2.Translate(29.5, 0, 33)
            direct3DDevice_.Transform.World = mtrl2
            mesh33.DrawSubset(0)
            mtrl2.Translate(-33.5, 0, 32)
            direct3DDevice_.Transform.World = mtrl2
            mesh34.DrawSubset(0)
            mtrl2.Translate(-14, 0, 32)
            direct3DDevice_.Transform.World = mtrl2
            mesh35.DrawSubset(0)
            mtrl2.Translate(-10, 0, 32)
            direct3DDevice_.Transform.World = mtrl2
            mesh36.DrawSubset(0)
            mtrl2.Translate(-2, 0, 32)
            direct3DDevice_.Transform.World = mtrl2
            mesh37.DrawSubset(0)
            mtrl2.Translate(6, 0, 32)
            direct3DDevice_.Transform.World = mtrl2
            mesh38.DrawSubset(0)
            mtrl2.Translate(29.5, 0, 32)
            direct3DDevice_.Transform.World = mtrl2
            mesh39.DrawSubset(0)
            mtrl2.Translate(-33.5, 0, 31)
            direct3DDevice_.Transform.World = mtrl2
            mesh40.DrawSubset(0)
            mtrl2.Translate(-14, 0, 31)
            direct3DDevice_.Transform.World = mtrl2
            mesh41.DrawSubset(0)
            mtrl2.Translate(-10, 0, 31)
            direct3DDevice_.Transform.World = mtrl2
            mesh42.DrawSubset(0)
            mtrl2.Translate(-2, 0, 31)
            direct3DDevice_.Transform.World = mtrl2
            mesh43.DrawSubset(0)
            mtrl2.Translate(6, 0, 31)
            direct3DDevice_.Transform.World = mtrl2
            mesh44.DrawSubset(0)
            mtrl2.Translate(29.5, 0, 31)
            direct3DDevice_.Transform.World = mtrl2
            mesh45.DrawSubset(0)
            mtrl2.Translate(-33.5, 0, 30)
            direct3DDevice_.Transform.World = mtrl2
            mesh46.DrawSubset(0)
            mtrl2.Translate(-14, 0, 30)
            direct3DDevice_.Transform.World = mtrl2
            mesh47.DrawSubset(0)
            mtrl2.Translate(-10, 0, 30)
            direct3DDevice_.Transform.World = mtrl2
            mesh48.DrawSubset(0)
            mtrl2.Translate(-2, 0, 30)
            direct3DDevice_.Transform.World = mtrl2
            mesh49.DrawSubset(0)
            mtrl2.Translate(6, 0, 30)
            direct3DDevice_.Transform.World = mtrl2
            mesh50.DrawSubset(0)
            mtrl2.Translate(31.5, 0, 30)
            direct3DDevice_.Transform.World = mtrl2
            mesh51.DrawSubset(0)
            ' Row 29 has seven origins and moves the western origin to -40.5. From row 28 it is
            ' -39.5, through row 23.
            mtrl2.Translate(-40.5, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh52.DrawSubset(0)
            mtrl2.Translate(-24, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh53.DrawSubset(0)
            mtrl2.Translate(-14, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh54.DrawSubset(0)
            mtrl2.Translate(-7, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh55.DrawSubset(0)
            mtrl2.Translate(-2, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh56.DrawSubset(0)
            mtrl2.Translate(6, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh57.DrawSubset(0)
            mtrl2.Translate(31.5, 0, 29)
            direct3DDevice_.Transform.World = mtrl2
            mesh58.DrawSubset(0)
            ' Rows 28 and 27 are identical, with origins at -39.5, -24, -15, -7, -2, 6 and 31.5.
            ' They use mesh59 to mesh72.
            mtrl2.Translate(-39.5, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh59.DrawSubset(0)
            mtrl2.Translate(-24, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh60.DrawSubset(0)
            mtrl2.Translate(-15, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh61.DrawSubset(0)
            mtrl2.Translate(-7, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh62.DrawSubset(0)
            mtrl2.Translate(-2, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh63.DrawSubset(0)
            mtrl2.Translate(6, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh64.DrawSubset(0)
            mtrl2.Translate(31.5, 0, 28)
            direct3DDevice_.Transform.World = mtrl2
            mesh65.DrawSubset(0)
            mtrl2.Translate(-39.5, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh66.DrawSubset(0)
            mtrl2.Translate(-24, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh67.DrawSubset(0)
            mtrl2.Translate(-15, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh68.DrawSubset(0)
            mtrl2.Translate(-7, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh69.DrawSubset(0)
            mtrl2.Translate(-2, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh70.DrawSubset(0)
            mtrl2.Translate(6, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh71.DrawSubset(0)
            mtrl2.Translate(31.5, 0, 27)
            direct3DDevice_.Transform.World = mtrl2
            mesh72.DrawSubset(0)
            ' Row 26 has five origins. Its x 4.5 stands where the -2 and 6 pair of the rows above
            ' was.
            mtrl2.Translate(-39.5, 0, 26)
            direct3DDevice_.Transform.World = mtrl2
            mesh73.DrawSubset(0)
            mtrl2.Translate(-24, 0, 26)
            direct3DDevice_.Transform.World = mtrl2
            mesh74.DrawSubset(0)
            mtrl2.Translate(-12, 0, 26)
            direct3DDevice_.Transform.World = mtrl2
            mesh75.DrawSubset(0)
            mtrl2.Translate(4.5, 0, 26)
            direct3DDevice_.Transform.World = mtrl2
            mesh76.DrawSubset(0)
            mtrl2.Translate(31.5, 0, 26)
            direct3DDevice_.Transform.World = mtrl2
            mesh77.DrawSubset(0)
            mtrl2.Translate(-39.5, 0, 25)
            direct3DDevice_.Transform.World = mtrl2
            mesh78.DrawSubset(0)
            ' Row 25 moves the eastern origin in to x 21.5, where it stays through row 23. It also
            ' adds x -22 and x -18, four units apart.
            mtrl2.Translate(-22, 0, 25)
            direct3DDevice_.Transform.World = mtrl2
            mesh79.DrawSubset(0)
            mtrl2.Translate(-18, 0, 25)
            direct3DDevice_.Transform.World = mtrl2
            mesh80.DrawSubset(0)
            mtrl2.Translate(-12, 0, 25)
            direct3DDevice_.Transform.World = mtrl2
            mesh81.DrawSubset(0)
            mtrl2.Translate(21.5, 0, 25)
            direct3DDevice_.Transform.World = mtrl2
            mesh82.DrawSubset(0)
            mtrl2.Translate(-39.5, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh83.DrawSubset(0)
            ' Rows 24 and 23 share six origins: -39.5, -26, -22, -18, -12 and 21.5. They use
            ' mesh83 to mesh94. The middle values step by 4, 4 and 6.
            mtrl2.Translate(-26, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh84.DrawSubset(0)
            mtrl2.Translate(-22, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh85.DrawSubset(0)
            mtrl2.Translate(-18, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh86.DrawSubset(0)
            mtrl2.Translate(-12, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh87.DrawSubset(0)
            mtrl2.Translate(21.5, 0, 24)
            direct3DDevice_.Transform.World = mtrl2
            mesh88.DrawSubset(0)
            mtrl2.Translate(-39.5, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh89.DrawSubset(0)
            mtrl2.Translate(-26, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh90.DrawSubset(0)
            mtrl2.Translate(-22, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh91.DrawSubset(0)
            mtrl2.Translate(-18, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh92.DrawSubset(0)
            mtrl2.Translate(-12, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh93.DrawSubset(0)
            mtrl2.Translate(21.5, 0, 23)
            direct3DDevice_.Transform.World = mtrl2
            mesh94.DrawSubset(0)
            ' Row 22 reaches x -47.5 on the west side.
            mtrl2.Translate(-47.5, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh95.DrawSubset(0)
            ' Row 22 has six origins and pushes the eastern origin out to 38.5, which holds
            ' through row 19.
            mtrl2.Translate(-32, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh96.DrawSubset(0)
            mtrl2.Translate(-26, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh97.DrawSubset(0)
            mtrl2.Translate(-18, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh98.DrawSubset(0)
            mtrl2.Translate(6.5, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh99.DrawSubset(0)
            mtrl2.Translate(38.5, 0, 22)
            direct3DDevice_.Transform.World = mtrl2
            mesh100.DrawSubset(0)
            mtrl2.Translate(-47.5, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh101.DrawSubset(0)
            ' Row 21 has nine origins. x -42, -38 and -34, four units apart, start here and
            ' continue through row 19. Row 18 keeps only -38 and -34.
            mtrl2.Translate(-42, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh102.DrawSubset(0)
            mtrl2.Translate(-38, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh103.DrawSubset(0)
            mtrl2.Translate(-34, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh104.DrawSubset(0)
            mtrl2.Translate(-20, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh105.DrawSubset(0)
            mtrl2.Translate(-6, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh106.DrawSubset(0)
            mtrl2.Translate(10.5, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh107.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh108.DrawSubset(0)
            mtrl2.Translate(38.5, 0, 21)
            direct3DDevice_.Transform.World = mtrl2
            mesh109.DrawSubset(0)
            ' Rows 20 and 19 are identical, with ten origins each: -47.5, -42, -38, -34, -22, -6,
            ' 2, 12.5, 23.5 and 38.5. They use mesh110 to mesh129.
            mtrl2.Translate(-47.5, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh110.DrawSubset(0)
            mtrl2.Translate(-42, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh111.DrawSubset(0)
            mtrl2.Translate(-38, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh112.DrawSubset(0)
            mtrl2.Translate(-34, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh113.DrawSubset(0)
            mtrl2.Translate(-22, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh114.DrawSubset(0)
            mtrl2.Translate(-6, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh115.DrawSubset(0)
            mtrl2.Translate(2, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh116.DrawSubset(0)
            mtrl2.Translate(12.5, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh117.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh118.DrawSubset(0)
            mtrl2.Translate(38.5, 0, 20)
            direct3DDevice_.Transform.World = mtrl2
            mesh119.DrawSubset(0)
            mtrl2.Translate(-47.5, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh120.DrawSubset(0)
            mtrl2.Translate(-42, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh121.DrawSubset(0)
            mtrl2.Translate(-38, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh122.DrawSubset(0)
            mtrl2.Translate(-34, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh123.DrawSubset(0)
            mtrl2.Translate(-22, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh124.DrawSubset(0)
            mtrl2.Translate(-6, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh125.DrawSubset(0)
            mtrl2.Translate(2, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh126.DrawSubset(0)
            mtrl2.Translate(12.5, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh127.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh128.DrawSubset(0)
            mtrl2.Translate(38.5, 0, 19)
            direct3DDevice_.Transform.World = mtrl2
            mesh129.DrawSubset(0)
            mtrl2.Translate(-47.5, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh130.DrawSubset(0)
            ' Row 18 has nine origins and moves the eastern origin out to x 41, which holds
            ' through row 13.
            mtrl2.Translate(-38, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh131.DrawSubset(0)
            mtrl2.Translate(-34, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh132.DrawSubset(0)
            mtrl2.Translate(-22, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh133.DrawSubset(0)
            mtrl2.Translate(-4, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh134.DrawSubset(0)
            mtrl2.Translate(2, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh135.DrawSubset(0)
            mtrl2.Translate(7.5, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh136.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh137.DrawSubset(0)
            mtrl2.Translate(41, 0, 18)
            direct3DDevice_.Transform.World = mtrl2
            mesh138.DrawSubset(0)
            mtrl2.Translate(-47.5, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh139.DrawSubset(0)
            ' x -40 appears in rows 17 to 15 and again in row 9.
            mtrl2.Translate(-40, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh140.DrawSubset(0)
            mtrl2.Translate(-20, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh141.DrawSubset(0)
            mtrl2.Translate(-10, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh142.DrawSubset(0)
            mtrl2.Translate(-4, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh143.DrawSubset(0)
            mtrl2.Translate(7.5, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh144.DrawSubset(0)
            mtrl2.Translate(13.5, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh145.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh146.DrawSubset(0)
            mtrl2.Translate(41, 0, 17)
            direct3DDevice_.Transform.World = mtrl2
            mesh147.DrawSubset(0)
            ' Row 16 has ten origins. It is row 17 with x -32 added and 7.5 moved to 5.5.
            mtrl2.Translate(-47.5, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh148.DrawSubset(0)
            mtrl2.Translate(-40, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh149.DrawSubset(0)
            mtrl2.Translate(-32, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh150.DrawSubset(0)
            mtrl2.Translate(-20, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh151.DrawSubset(0)
            mtrl2.Translate(-10, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh152.DrawSubset(0)
            mtrl2.Translate(-4, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh153.DrawSubset(0)
            mtrl2.Translate(5.5, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh154.DrawSubset(0)
            mtrl2.Translate(13.5, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh155.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh156.DrawSubset(0)
            mtrl2.Translate(41, 0, 16)
            direct3DDevice_.Transform.World = mtrl2
            mesh157.DrawSubset(0)
            mtrl2.Translate(-47.5, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh158.DrawSubset(0)
            mtrl2.Translate(-40, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh159.DrawSubset(0)
            mtrl2.Translate(-32, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh160.DrawSubset(0)
            ' Row 15 has eleven origins. Compared with row 16, it adds -26.5 and replaces -20 with
            ' -16.
            mtrl2.Translate(-26.5, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh161.DrawSubset(0)
            mtrl2.Translate(-16, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh162.DrawSubset(0)
            mtrl2.Translate(-10, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh163.DrawSubset(0)
            mtrl2.Translate(-4, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh164.DrawSubset(0)
            mtrl2.Translate(5.5, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh165.DrawSubset(0)
            mtrl2.Translate(13.5, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh166.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh167.DrawSubset(0)
            mtrl2.Translate(41, 0, 15)
            direct3DDevice_.Transform.World = mtrl2
            mesh168.DrawSubset(0)
            ' Row 14 also has eleven origins. It ends a run of rows, beginning at row 22, whose
            ' western origin is -47.5. That value returns in rows 10 to 6.
            mtrl2.Translate(-47.5, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh169.DrawSubset(0)
            mtrl2.Translate(-38, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh170.DrawSubset(0)
            mtrl2.Translate(-32, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh171.DrawSubset(0)
            mtrl2.Translate(-26.5, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh172.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh173.DrawSubset(0)
            mtrl2.Translate(-18, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh174.DrawSubset(0)
            mtrl2.Translate(-10, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh175.DrawSubset(0)
            mtrl2.Translate(3, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh176.DrawSubset(0)
            mtrl2.Translate(13.5, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh177.DrawSubset(0)
            mtrl2.Translate(26, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh178.DrawSubset(0)
            mtrl2.Translate(41, 0, 14)
            direct3DDevice_.Transform.World = mtrl2
            mesh179.DrawSubset(0)
            ' Rows 13 and 12 have twelve origins each, mesh180 to mesh191 and mesh192 to mesh203.
            ' That is the most of any row in this maze.
            mtrl2.Translate(-45.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh180.DrawSubset(0)
            mtrl2.Translate(-38, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh181.DrawSubset(0)
            mtrl2.Translate(-28.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh182.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh183.DrawSubset(0)
            mtrl2.Translate(-18, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh184.DrawSubset(0)
            mtrl2.Translate(-10, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh185.DrawSubset(0)
            mtrl2.Translate(1, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh186.DrawSubset(0)
            ' In rows 13 to 11, the origins from x 1 to 23.5 run 1, 8.5, 13.5, 18.5 and 23.5.
            ' After a first step of 7.5, they are five units apart.
            mtrl2.Translate(8.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh187.DrawSubset(0)
            mtrl2.Translate(13.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh188.DrawSubset(0)
            mtrl2.Translate(18.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh189.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh190.DrawSubset(0)
            mtrl2.Translate(41, 0, 13)
            direct3DDevice_.Transform.World = mtrl2
            mesh191.DrawSubset(0)
            mtrl2.Translate(-45.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh192.DrawSubset(0)
            ' Row 12 differs from row 13 in two values: -36 instead of -38, and an eastern 38.5
            ' instead of 41.
            mtrl2.Translate(-36, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh193.DrawSubset(0)
            mtrl2.Translate(-28.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh194.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh195.DrawSubset(0)
            mtrl2.Translate(-18, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh196.DrawSubset(0)
            mtrl2.Translate(-10, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh197.DrawSubset(0)
            mtrl2.Translate(1, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh198.DrawSubset(0)
            mtrl2.Translate(8.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh199.DrawSubset(0)
            mtrl2.Translate(13.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh200.DrawSubset(0)
            mtrl2.Translate(18.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh201.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh202.DrawSubset(0)
            mtrl2.Translate(38.5, 0, 12)
            direct3DDevice_.Transform.World = mtrl2
            mesh203.DrawSubset(0)
            ' Row 11 is row 12 without its -18 origin, which leaves eleven walls.
            mtrl2.Translate(-45.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh204.DrawSubset(0)
            mtrl2.Translate(-36, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh205.DrawSubset(0)
            mtrl2.Translate(-28.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh206.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh207.DrawSubset(0)
            mtrl2.Translate(-10, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh208.DrawSubset(0)
            mtrl2.Translate(1, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh209.DrawSubset(0)
            mtrl2.Translate(8.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh210.DrawSubset(0)
            mtrl2.Translate(13.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh211.DrawSubset(0)
            mtrl2.Translate(18.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh212.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh213.DrawSubset(0)
            mtrl2.Translate(38.5, 0, 11)
            direct3DDevice_.Transform.World = mtrl2
            mesh214.DrawSubset(0)
            ' Row 10 has eight origins and brings the western origin back to -47.5.
            mtrl2.Translate(-47.5, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh215.DrawSubset(0)
            mtrl2.Translate(-36, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh216.DrawSubset(0)
            mtrl2.Translate(-26, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh217.DrawSubset(0)
            mtrl2.Translate(-12, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh218.DrawSubset(0)
            mtrl2.Translate(1, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh219.DrawSubset(0)
            mtrl2.Translate(13.5, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh220.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh221.DrawSubset(0)
            mtrl2.Translate(38.5, 0, 10)
            direct3DDevice_.Transform.World = mtrl2
            mesh222.DrawSubset(0)
            ' Row 9 has seven origins. Six of them, -47.5, -26, -12, 13.5, 23.5 and 38.5, also
            ' appear in row 10. Only -40 is new.
            mtrl2.Translate(-47.5, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh223.DrawSubset(0)
            mtrl2.Translate(-40, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh224.DrawSubset(0)
            mtrl2.Translate(-26, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh225.DrawSubset(0)
            mtrl2.Translate(-12, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh226.DrawSubset(0)
            mtrl2.Translate(13.5, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh227.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh228.DrawSubset(0)
            mtrl2.Translate(38.5, 0, 9)
            direct3DDevice_.Transform.World = mtrl2
            mesh229.DrawSubset(0)
            ' Row 8 has six origins, mesh230 to mesh235. The stretch from -9 to 11.5 holds no wall
            ' for 20.5 units.
            mtrl2.Translate(-47.5, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh230.DrawSubset(0)
            mtrl2.Translate(-32, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh231.DrawSubset(0)
            mtrl2.Translate(-9, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh232.DrawSubset(0)
            mtrl2.Translate(11.5, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh233.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh234.DrawSubset(0)
            ' Row 8 has its eastern origin at x 43. Row 6 extends this to x 45, the highest x in
            ' this maze.
            mtrl2.Translate(43, 0, 8)
            direct3DDevice_.Transform.World = mtrl2
            mesh235.DrawSubset(0)
            ' Row 7 has eight origins. x 28.5 and x 33 start here; 28.5 continues through row 1,
            ' and 33 through row 5.
            mtrl2.Translate(-47.5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh236.DrawSubset(0)
            mtrl2.Translate(-34, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh237.DrawSubset(0)
            mtrl2.Translate(-7, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh238.DrawSubset(0)
            mtrl2.Translate(11.5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh239.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh240.DrawSubset(0)
            mtrl2.Translate(28.5, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh241.DrawSubset(0)
            mtrl2.Translate(33, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh242.DrawSubset(0)
            mtrl2.Translate(43, 0, 7)
            direct3DDevice_.Transform.World = mtrl2
            mesh243.DrawSubset(0)
            ' x 45 stays the eastern origin in rows 5 and 4 as well. Row 3 steps back to 41.
            mtrl2.Translate(-47.5, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh244.DrawSubset(0)
            mtrl2.Translate(-32, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh245.DrawSubset(0)
            mtrl2.Translate(-19, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh246.DrawSubset(0)
            mtrl2.Translate(-5, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh247.DrawSubset(0)
            mtrl2.Translate(4, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh248.DrawSubset(0)
            mtrl2.Translate(16, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh249.DrawSubset(0)
            mtrl2.Translate(23.5, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh250.DrawSubset(0)
            mtrl2.Translate(28.5, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh251.DrawSubset(0)
            mtrl2.Translate(33, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh252.DrawSubset(0)
            mtrl2.Translate(37, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh253.DrawSubset(0)
            mtrl2.Translate(45, 0, 6)
            direct3DDevice_.Transform.World = mtrl2
            mesh254.DrawSubset(0)
            ' Row 5 has eleven origins, like row 6. The two rows share -32, -19, 4, 16, 28.5, 33,
            ' 37 and 45.
            mtrl2.Translate(-45.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh255.DrawSubset(0)
            mtrl2.Translate(-32, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh256.DrawSubset(0)
            mtrl2.Translate(-19, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh257.DrawSubset(0)
            mtrl2.Translate(-6, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh258.DrawSubset(0)
            mtrl2.Translate(4, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh259.DrawSubset(0)
            mtrl2.Translate(8.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh260.DrawSubset(0)
            mtrl2.Translate(16, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh261.DrawSubset(0)
            mtrl2.Translate(28.5, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh262.DrawSubset(0)
            mtrl2.Translate(33, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh263.DrawSubset(0)
            mtrl2.Translate(37, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh264.DrawSubset(0)
            mtrl2.Translate(45, 0, 5)
            direct3DDevice_.Transform.World = mtrl2
            mesh265.DrawSubset(0)
            ' Row 4 has nine origins. x 8.5, which starts at row 5, continues through row 1.
            mtrl2.Translate(-45.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh266.DrawSubset(0)
            mtrl2.Translate(-32, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh267.DrawSubset(0)
            mtrl2.Translate(-19, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh268.DrawSubset(0)
            mtrl2.Translate(-7, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh269.DrawSubset(0)
            mtrl2.Translate(4, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh270.DrawSubset(0)
            mtrl2.Translate(8.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh271.DrawSubset(0)
            mtrl2.Translate(18.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh272.DrawSubset(0)
            mtrl2.Translate(28.5, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh273.DrawSubset(0)
            mtrl2.Translate(45, 0, 4)
            direct3DDevice_.Transform.World = mtrl2
            mesh274.DrawSubset(0)
            ' Rows 3 and 2 have nine origins each and end at x 41, which holds through row 0.
            mtrl2.Translate(-45.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh275.DrawSubset(0)
            mtrl2.Translate(-32, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh276.DrawSubset(0)
            mtrl2.Translate(-17, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh277.DrawSubset(0)
            mtrl2.Translate(-7, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh278.DrawSubset(0)
            mtrl2.Translate(3, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh279.DrawSubset(0)
            mtrl2.Translate(8.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh280.DrawSubset(0)
            mtrl2.Translate(18.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh281.DrawSubset(0)
            mtrl2.Translate(28.5, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh282.DrawSubset(0)
            mtrl2.Translate(41, 0, 3)
            direct3DDevice_.Transform.World = mtrl2
            mesh283.DrawSubset(0)
            mtrl2.Translate(-45.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh284.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh285.DrawSubset(0)
            mtrl2.Translate(-17, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh286.DrawSubset(0)
            mtrl2.Translate(-5.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh287.DrawSubset(0)
            mtrl2.Translate(3, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh288.DrawSubset(0)
            mtrl2.Translate(8.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh289.DrawSubset(0)
            mtrl2.Translate(18.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh290.DrawSubset(0)
            mtrl2.Translate(28.5, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh291.DrawSubset(0)
            mtrl2.Translate(41, 0, 2)
            direct3DDevice_.Transform.World = mtrl2
            mesh292.DrawSubset(0)
            ' Rows 1 to -1 start at x -43. Rows 1 and 0 also share -27.5, -15.5 and -6.5. Row 1
            ' has eight origins and row 0 has seven.
            mtrl2.Translate(-43, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh293.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh294.DrawSubset(0)
            mtrl2.Translate(-15.5, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh295.DrawSubset(0)
            mtrl2.Translate(-6.5, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh296.DrawSubset(0)
            mtrl2.Translate(8.5, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh297.DrawSubset(0)
            mtrl2.Translate(21, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh298.DrawSubset(0)
            mtrl2.Translate(28.5, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh299.DrawSubset(0)
            mtrl2.Translate(41, 0, 1)
            direct3DDevice_.Transform.World = mtrl2
            mesh300.DrawSubset(0)
            mtrl2.Translate(-43, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh301.DrawSubset(0)
            mtrl2.Translate(-27.5, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh302.DrawSubset(0)
            mtrl2.Translate(-15.5, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh303.DrawSubset(0)
            mtrl2.Translate(-6.5, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh304.DrawSubset(0)
            mtrl2.Translate(9, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh305.DrawSubset(0)
            mtrl2.Translate(19, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh306.DrawSubset(0)
            mtrl2.Translate(41, 0, 0)
            direct3DDevice_.Transform.World = mtrl2
            mesh307.DrawSubset(0)
            ' Row -1 has seven origins. Its eastern origin, 36.5, holds through row -3.
            mtrl2.Translate(-43, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh308.DrawSubset(0)
            mtrl2.Translate(-29.5, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh309.DrawSubset(0)
            mtrl2.Translate(-14, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh310.DrawSubset(0)
            mtrl2.Translate(-7, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh311.DrawSubset(0)
            mtrl2.Translate(9, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh312.DrawSubset(0)
            mtrl2.Translate(19, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh313.DrawSubset(0)
            mtrl2.Translate(36.5, 0, -1)
            direct3DDevice_.Transform.World = mtrl2
            mesh314.DrawSubset(0)
            ' Row -2 has eight origins. x -5 and x -1, four units apart, start here and continue
            ' through row -4.
            mtrl2.Translate(-45, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh315.DrawSubset(0)
            mtrl2.Translate(-29.5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh316.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh317.DrawSubset(0)
            mtrl2.Translate(-5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh318.DrawSubset(0)
            mtrl2.Translate(-1, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh319.DrawSubset(0)
            mtrl2.Translate(8.5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh320.DrawSubset(0)
            mtrl2.Translate(19, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh321.DrawSubset(0)
            mtrl2.Translate(36.5, 0, -2)
            direct3DDevice_.Transform.World = mtrl2
            mesh322.DrawSubset(0)
            ' Row -3 moves the western origin in to -37.5, where it stays through row -5.
            mtrl2.Translate(-37.5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh323.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh324.DrawSubset(0)
            mtrl2.Translate(-9, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh325.DrawSubset(0)
            mtrl2.Translate(-5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh326.DrawSubset(0)
            mtrl2.Translate(-1, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh327.DrawSubset(0)
            mtrl2.Translate(8.5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh328.DrawSubset(0)
            mtrl2.Translate(36.5, 0, -3)
            direct3DDevice_.Transform.World = mtrl2
            mesh329.DrawSubset(0)
            mtrl2.Translate(-37.5, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh330.DrawSubset(0)
            mtrl2.Translate(-19.5, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh331.DrawSubset(0)
            mtrl2.Translate(-13, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh332.DrawSubset(0)
            mtrl2.Translate(-9, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh333.DrawSubset(0)
            mtrl2.Translate(-5, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh334.DrawSubset(0)
            mtrl2.Translate(-1, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh335.DrawSubset(0)
            mtrl2.Translate(6, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh336.DrawSubset(0)
            ' The eastern origin drops to 31.5 for rows -4 to -7.
            mtrl2.Translate(31.5, 0, -4)
            direct3DDevice_.Transform.World = mtrl2
            mesh337.DrawSubset(0)
            ' Row -5 has eight origins, mesh338 to mesh345. x 10 starts here and repeats through
            ' row -7.
            mtrl2.Translate(-37.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh338.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh339.DrawSubset(0)
            mtrl2.Translate(-13, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh340.DrawSubset(0)
            mtrl2.Translate(-9, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh341.DrawSubset(0)
            mtrl2.Translate(0.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh342.DrawSubset(0)
            mtrl2.Translate(6, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh343.DrawSubset(0)
            mtrl2.Translate(10, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh344.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -5)
            direct3DDevice_.Transform.World = mtrl2
            mesh345.DrawSubset(0)
            ' Rows -6 to -8 use -35.5 as the western origin. Row -6 has seven walls.
            mtrl2.Translate(-35.5, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh346.DrawSubset(0)
            mtrl2.Translate(-17.5, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh347.DrawSubset(0)
            mtrl2.Translate(-9, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh348.DrawSubset(0)
            mtrl2.Translate(-1.5, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh349.DrawSubset(0)
            mtrl2.Translate(6, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh350.DrawSubset(0)
            mtrl2.Translate(10, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh351.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -6)
            direct3DDevice_.Transform.World = mtrl2
            mesh352.DrawSubset(0)
            mtrl2.Translate(-35.5, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh353.DrawSubset(0)
            ' Row -7 has six origins and row -8 has five. x -9 appears in every row from -3 to -8.
            mtrl2.Translate(-15.5, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh354.DrawSubset(0)
            mtrl2.Translate(-9, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh355.DrawSubset(0)
            mtrl2.Translate(-1.5, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh356.DrawSubset(0)
            mtrl2.Translate(10, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh357.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -7)
            direct3DDevice_.Transform.World = mtrl2
            mesh358.DrawSubset(0)
            mtrl2.Translate(-35.5, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh359.DrawSubset(0)
            mtrl2.Translate(-15.5, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh360.DrawSubset(0)
            mtrl2.Translate(-9, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh361.DrawSubset(0)
            mtrl2.Translate(4, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh362.DrawSubset(0)
            ' The eastern origin moves out to 33.5 here and stays through row -12.
            mtrl2.Translate(33.5, 0, -8)
            direct3DDevice_.Transform.World = mtrl2
            mesh363.DrawSubset(0)
            ' From row -9 to row -13 the western origin is back at -37.5. Each of these rows has
            ' five or six walls.
            mtrl2.Translate(-37.5, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh364.DrawSubset(0)
            mtrl2.Translate(-13.5, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh365.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh366.DrawSubset(0)
            mtrl2.Translate(6, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh367.DrawSubset(0)
            mtrl2.Translate(33.5, 0, -9)
            direct3DDevice_.Transform.World = mtrl2
            mesh368.DrawSubset(0)
            mtrl2.Translate(-37.5, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh369.DrawSubset(0)
            ' x -20 appears in rows -10 to -12. Rows -10 and -11 have six origins each.
            mtrl2.Translate(-20, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh370.DrawSubset(0)
            mtrl2.Translate(-13.5, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh371.DrawSubset(0)
            mtrl2.Translate(-6, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh372.DrawSubset(0)
            mtrl2.Translate(6, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh373.DrawSubset(0)
            mtrl2.Translate(33.5, 0, -10)
            direct3DDevice_.Transform.World = mtrl2
            mesh374.DrawSubset(0)
            mtrl2.Translate(-37.5, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh375.DrawSubset(0)
            mtrl2.Translate(-20, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh376.DrawSubset(0)
            mtrl2.Translate(-12, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh377.DrawSubset(0)
            mtrl2.Translate(-6, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh378.DrawSubset(0)
            mtrl2.Translate(8, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh379.DrawSubset(0)
            mtrl2.Translate(33.5, 0, -11)
            direct3DDevice_.Transform.World = mtrl2
            mesh380.DrawSubset(0)
            mtrl2.Translate(-37.5, 0, -12)
            direct3DDevice_.Transform.World = mtrl2
            mesh381.DrawSubset(0)
            mtrl2.Translate(-20, 0, -12)
            direct3DDevice_.Transform.World = mtrl2
            mesh382.DrawSubset(0)
            mtrl2.Translate(-12, 0, -12)
            direct3DDevice_.Transform.World = mtrl2
            mesh383.DrawSubset(0)
            ' Rows -12 and -13 share x -12 and x 2. Row -13 moves the origin before -12 from -20
            ' to -22, and the eastern origin from 33.5 to 31.5.
            mtrl2.Translate(2, 0, -12)
            direct3DDevice_.Transform.World = mtrl2
            mesh384.DrawSubset(0)
            mtrl2.Translate(33.5, 0, -12)
            direct3DDevice_.Transform.World = mtrl2
            mesh385.DrawSubset(0)
            mtrl2.Translate(-37.5, 0, -13)
            direct3DDevice_.Transform.World = mtrl2
            mesh386.DrawSubset(0)
            mtrl2.Translate(-22, 0, -13)
            direct3DDevice_.Transform.World = mtrl2
            mesh387.DrawSubset(0)
            mtrl2.Translate(-12, 0, -13)
            direct3DDevice_.Transform.World = mtrl2
            mesh388.DrawSubset(0)
            mtrl2.Translate(2, 0, -13)
            direct3DDevice_.Transform.World = mtrl2
            mesh389.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -13)
            direct3DDevice_.Transform.World = mtrl2
            mesh390.DrawSubset(0)
            ' Rows -14 to -17 use -42.5 as the western origin. x 3.5 appears in rows -14 to -16.
            mtrl2.Translate(-42.5, 0, -14)
            direct3DDevice_.Transform.World = mtrl2
            mesh391.DrawSubset(0)
            mtrl2.Translate(-26.5, 0, -14)
            direct3DDevice_.Transform.World = mtrl2
            mesh392.DrawSubset(0)
            mtrl2.Translate(-16, 0, -14)
            direct3DDevice_.Transform.World = mtrl2
            mesh393.DrawSubset(0)
            mtrl2.Translate(3.5, 0, -14)
            direct3DDevice_.Transform.World = mtrl2
            mesh394.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -14)
            direct3DDevice_.Transform.World = mtrl2
            mesh395.DrawSubset(0)
            mtrl2.Translate(-42.5, 0, -15)
            direct3DDevice_.Transform.World = mtrl2
            mesh396.DrawSubset(0)
            ' Rows -15 to -17 share -42.5, -27, -16 and -8.5. Their two eastern values change from
            ' 3.5 and 31.5, to 3.5 and 33.5, to 7.5 and 33.5.
            mtrl2.Translate(-27, 0, -15)
            direct3DDevice_.Transform.World = mtrl2
            mesh397.DrawSubset(0)
            mtrl2.Translate(-16, 0, -15)
            direct3DDevice_.Transform.World = mtrl2
            mesh398.DrawSubset(0)
            mtrl2.Translate(-8.5, 0, -15)
            direct3DDevice_.Transform.World = mtrl2
            mesh399.DrawSubset(0)
            mtrl2.Translate(3.5, 0, -15)
            direct3DDevice_.Transform.World = mtrl2
            mesh400.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -15)
            direct3DDevice_.Transform.World = mtrl2
            mesh401.DrawSubset(0)
            mtrl2.Translate(-42.5, 0, -16)
            direct3DDevice_.Transform.World = mtrl2
            mesh402.DrawSubset(0)
            mtrl2.Translate(-27, 0, -16)
            direct3DDevice_.Transform.World = mtrl2
            mesh403.DrawSubset(0)
            mtrl2.Translate(-16, 0, -16)
            direct3DDevice_.Transform.World = mtrl2
            mesh404.DrawSubset(0)
            mtrl2.Translate(-8.5, 0, -16)
            direct3DDevice_.Transform.World = mtrl2
            mesh405.DrawSubset(0)
            mtrl2.Translate(3.5, 0, -16)
            direct3DDevice_.Transform.World = mtrl2
            mesh406.DrawSubset(0)
            mtrl2.Translate(33.5, 0, -16)
            direct3DDevice_.Transform.World = mtrl2
            mesh407.DrawSubset(0)
            mtrl2.Translate(-42.5, 0, -17)
            direct3DDevice_.Transform.World = mtrl2
            mesh408.DrawSubset(0)
            mtrl2.Translate(-27, 0, -17)
            direct3DDevice_.Transform.World = mtrl2
            mesh409.DrawSubset(0)
            mtrl2.Translate(-16, 0, -17)
            direct3DDevice_.Transform.World = mtrl2
            mesh410.DrawSubset(0)
            mtrl2.Translate(-8.5, 0, -17)
            direct3DDevice_.Transform.World = mtrl2
            mesh411.DrawSubset(0)
            mtrl2.Translate(7.5, 0, -17)
            direct3DDevice_.Transform.World = mtrl2
            mesh412.DrawSubset(0)
            mtrl2.Translate(33.5, 0, -17)
            direct3DDevice_.Transform.World = mtrl2
            mesh413.DrawSubset(0)
            ' From row -18 to row -23 the western origin is -45. Row -18 has five walls.
            mtrl2.Translate(-45, 0, -18)
            direct3DDevice_.Transform.World = mtrl2
            mesh414.DrawSubset(0)
            mtrl2.Translate(-24.5, 0, -18)
            direct3DDevice_.Transform.World = mtrl2
            mesh415.DrawSubset(0)
            mtrl2.Translate(-6.5, 0, -18)
            direct3DDevice_.Transform.World = mtrl2
            mesh416.DrawSubset(0)
            mtrl2.Translate(7.5, 0, -18)
            direct3DDevice_.Transform.World = mtrl2
            mesh417.DrawSubset(0)
            mtrl2.Translate(33.5, 0, -18)
            direct3DDevice_.Transform.World = mtrl2
            mesh418.DrawSubset(0)
            mtrl2.Translate(-45, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh419.DrawSubset(0)
            ' x -34 and x -22.5 appear together in rows -19 to -22. Row -23 keeps only -22.5.
            mtrl2.Translate(-34, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh420.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh421.DrawSubset(0)
            mtrl2.Translate(-8.5, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh422.DrawSubset(0)
            mtrl2.Translate(7.5, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh423.DrawSubset(0)
            mtrl2.Translate(33.5, 0, -19)
            direct3DDevice_.Transform.World = mtrl2
            mesh424.DrawSubset(0)
            mtrl2.Translate(-45, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh425.DrawSubset(0)
            mtrl2.Translate(-34, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh426.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh427.DrawSubset(0)
            mtrl2.Translate(-8.5, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh428.DrawSubset(0)
            ' Row -20 has seven origins. x 1.5 and x 10 start here; 10 continues through row -23.
            mtrl2.Translate(1.5, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh429.DrawSubset(0)
            mtrl2.Translate(10, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh430.DrawSubset(0)
            mtrl2.Translate(33.5, 0, -20)
            direct3DDevice_.Transform.World = mtrl2
            mesh431.DrawSubset(0)
            ' Row -21 has nine origins and moves the eastern origin to 31.5, which holds through
            ' row -24.
            mtrl2.Translate(-45, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh432.DrawSubset(0)
            mtrl2.Translate(-34, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh433.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh434.DrawSubset(0)
            mtrl2.Translate(-14, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh435.DrawSubset(0)
            mtrl2.Translate(-7, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh436.DrawSubset(0)
            mtrl2.Translate(1.5, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh437.DrawSubset(0)
            mtrl2.Translate(6, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh438.DrawSubset(0)
            mtrl2.Translate(10, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh439.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -21)
            direct3DDevice_.Transform.World = mtrl2
            mesh440.DrawSubset(0)
            ' Row -22 has ten origins, mesh441 to mesh450. It ties with row -30 for the most of
            ' any row south of z 0 in this maze.
            mtrl2.Translate(-45, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh441.DrawSubset(0)
            mtrl2.Translate(-34, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh442.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh443.DrawSubset(0)
            mtrl2.Translate(-14, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh444.DrawSubset(0)
            ' x -14, -10.5 and -7 sit 3.5 units apart and repeat in rows -23 and -24. x -10.5
            ' continues to row -25.
            mtrl2.Translate(-10.5, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh445.DrawSubset(0)
            mtrl2.Translate(-7, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh446.DrawSubset(0)
            mtrl2.Translate(-0.5, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh447.DrawSubset(0)
            mtrl2.Translate(6, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh448.DrawSubset(0)
            mtrl2.Translate(10, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh449.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -22)
            direct3DDevice_.Transform.World = mtrl2
            mesh450.DrawSubset(0)
            ' Row -23 is row -22 without x -34, which leaves nine origins.
            mtrl2.Translate(-45, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh451.DrawSubset(0)
            mtrl2.Translate(-22.5, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh452.DrawSubset(0)
            mtrl2.Translate(-14, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh453.DrawSubset(0)
            mtrl2.Translate(-10.5, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh454.DrawSubset(0)
            mtrl2.Translate(-7, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh455.DrawSubset(0)
            mtrl2.Translate(-0.5, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh456.DrawSubset(0)
            mtrl2.Translate(6, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh457.DrawSubset(0)
            mtrl2.Translate(10, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh458.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -23)
            direct3DDevice_.Transform.World = mtrl2
            mesh459.DrawSubset(0)
            ' Row -24 has seven origins. x -0.5 appears in every row from -22 to -25.
            mtrl2.Translate(-42, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh460.DrawSubset(0)
            mtrl2.Translate(-24.5, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh461.DrawSubset(0)
            mtrl2.Translate(-14, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh462.DrawSubset(0)
            mtrl2.Translate(-10.5, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh463.DrawSubset(0)
            mtrl2.Translate(-7, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh464.DrawSubset(0)
            mtrl2.Translate(-0.5, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh465.DrawSubset(0)
            mtrl2.Translate(31.5, 0, -24)
            direct3DDevice_.Transform.World = mtrl2
            mesh466.DrawSubset(0)
            ' Row -25 has five origins and moves the eastern origin in to 27.5, which holds
            ' through row -28.
            mtrl2.Translate(-42, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh467.DrawSubset(0)
            mtrl2.Translate(-30.5, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh468.DrawSubset(0)
            mtrl2.Translate(-10.5, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh469.DrawSubset(0)
            mtrl2.Translate(-0.5, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh470.DrawSubset(0)
            mtrl2.Translate(27.5, 0, -25)
            direct3DDevice_.Transform.World = mtrl2
            mesh471.DrawSubset(0)
            ' Row -26 reaches x -49.5, the lowest x of any wall origin in either maze. Wall
            ' origins here span 94.5 units in x.
            mtrl2.Translate(-49.5, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh472.DrawSubset(0)
            ' mesh473, the first maze's last wall at (0, 0, -50), is drawn here at (-38.5, 0,
            ' -26).
            mtrl2.Translate(-38.5, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh473.DrawSubset(0)
            mtrl2.Translate(-30.5, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            ' mesh474 is the first mesh beyond the first maze's set. From here to mesh607, the
            ' meshes appear only in this maze.
            mesh474.DrawSubset(0)
            ' Row -26 has six origins, mesh472 to mesh477. x -25.5 appears in rows -26 to -28.
            mtrl2.Translate(-25.5, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh475.DrawSubset(0)
            mtrl2.Translate(-9.5, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh476.DrawSubset(0)
            mtrl2.Translate(27.5, 0, -26)
            direct3DDevice_.Transform.World = mtrl2
            mesh477.DrawSubset(0)
            ' Row -27 has seven origins. x -46 appears in rows -27 to -30 and again in row -44.
            mtrl2.Translate(-49.5, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh478.DrawSubset(0)
            mtrl2.Translate(-46, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh479.DrawSubset(0)
            mtrl2.Translate(-38.5, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh480.DrawSubset(0)
            mtrl2.Translate(-30.5, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh481.DrawSubset(0)
            mtrl2.Translate(-25.5, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh482.DrawSubset(0)
            mtrl2.Translate(-9.5, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh483.DrawSubset(0)
            mtrl2.Translate(27.5, 0, -27)
            direct3DDevice_.Transform.World = mtrl2
            mesh484.DrawSubset(0)
            ' Row -28 has six origins. x -30.5 is absent here, though it appears in rows -26, -27
            ' and -29 to -32.
            mtrl2.Translate(-49.5, 0, -28)
            direct3DDevice_.Transform.World = mtrl2
            mesh485.DrawSubset(0)
            mtrl2.Translate(-46, 0, -28)
            direct3DDevice_.Transform.World = mtrl2
            mesh486.DrawSubset(0)
            mtrl2.Translate(-38.5, 0, -28)
            direct3DDevice_.Transform.World = mtrl2
            mesh487.DrawSubset(0)
            mtrl2.Translate(-25.5, 0, -28)
            direct3DDevice_.Transform.World = mtrl2
            mesh488.DrawSubset(0)
            mtrl2.Translate(-12, 0, -28)
            direct3DDevice_.Transform.World = mtrl2
            mesh489.DrawSubset(0)
            mtrl2.Translate(27.5, 0, -28)
            direct3DDevice_.Transform.World = mtrl2
            mesh490.DrawSubset(0)
            ' Row -29 has eight origins and moves the eastern origin in to 25, which holds through
            ' row -31.
            mtrl2.Translate(-49.5, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh491.DrawSubset(0)
            mtrl2.Translate(-46, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh492.DrawSubset(0)
            mtrl2.Translate(-38.5, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh493.DrawSubset(0)
            mtrl2.Translate(-30.5, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh494.DrawSubset(0)
            mtrl2.Translate(-26, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh495.DrawSubset(0)
            mtrl2.Translate(-14.5, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh496.DrawSubset(0)
            mtrl2.Translate(-3, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh497.DrawSubset(0)
            mtrl2.Translate(25, 0, -29)
            direct3DDevice_.Transform.World = mtrl2
            mesh498.DrawSubset(0)
            ' Row -30 has ten origins, mesh499 to mesh508. It is row -29's set with -21.5 and -7.5
            ' added.
            mtrl2.Translate(-49.5, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh499.DrawSubset(0)
            mtrl2.Translate(-46, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh500.DrawSubset(0)
            mtrl2.Translate(-38.5, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh501.DrawSubset(0)
            mtrl2.Translate(-30.5, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh502.DrawSubset(0)
            mtrl2.Translate(-26, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh503.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh504.DrawSubset(0)
            mtrl2.Translate(-14.5, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh505.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh506.DrawSubset(0)
            mtrl2.Translate(-3, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh507.DrawSubset(0)
            mtrl2.Translate(25, 0, -30)
            direct3DDevice_.Transform.World = mtrl2
            mesh508.DrawSubset(0)
            ' Row -31 has nine origins. It replaces row -30's -46 and -38.5 with a single -38 and
            ' keeps the rest.
            mtrl2.Translate(-49.5, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh509.DrawSubset(0)
            mtrl2.Translate(-38, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh510.DrawSubset(0)
            mtrl2.Translate(-30.5, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh511.DrawSubset(0)
            mtrl2.Translate(-26, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh512.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh513.DrawSubset(0)
            mtrl2.Translate(-14.5, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh514.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh515.DrawSubset(0)
            mtrl2.Translate(-3, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh516.DrawSubset(0)
            mtrl2.Translate(25, 0, -31)
            direct3DDevice_.Transform.World = mtrl2
            mesh517.DrawSubset(0)
            ' Rows -32 to -35 start at -47, with -40.5 next. Their eastern origin is 27, which
            ' holds through row -36.
            mtrl2.Translate(-47, 0, -32)
            direct3DDevice_.Transform.World = mtrl2
            mesh518.DrawSubset(0)
            mtrl2.Translate(-40.5, 0, -32)
            direct3DDevice_.Transform.World = mtrl2
            mesh519.DrawSubset(0)
            mtrl2.Translate(-30.5, 0, -32)
            direct3DDevice_.Transform.World = mtrl2
            mesh520.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, -32)
            direct3DDevice_.Transform.World = mtrl2
            mesh521.DrawSubset(0)
            mtrl2.Translate(-14.5, 0, -32)
            direct3DDevice_.Transform.World = mtrl2
            mesh522.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -32)
            direct3DDevice_.Transform.World = mtrl2
            mesh523.DrawSubset(0)
            mtrl2.Translate(27, 0, -32)
            direct3DDevice_.Transform.World = mtrl2
            mesh524.DrawSubset(0)
            mtrl2.Translate(-47, 0, -33)
            direct3DDevice_.Transform.World = mtrl2
            mesh525.DrawSubset(0)
            mtrl2.Translate(-40.5, 0, -33)
            direct3DDevice_.Transform.World = mtrl2
            mesh526.DrawSubset(0)
            ' x -31, half a unit west of the -30.5 used in the rows above, holds from row -33 to
            ' row -35.
            mtrl2.Translate(-31, 0, -33)
            direct3DDevice_.Transform.World = mtrl2
            mesh527.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, -33)
            direct3DDevice_.Transform.World = mtrl2
            mesh528.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -33)
            direct3DDevice_.Transform.World = mtrl2
            mesh529.DrawSubset(0)
            mtrl2.Translate(-1, 0, -33)
            direct3DDevice_.Transform.World = mtrl2
            mesh530.DrawSubset(0)
            mtrl2.Translate(27, 0, -33)
            direct3DDevice_.Transform.World = mtrl2
            mesh531.DrawSubset(0)
            ' Rows -34 and -35 are identical, with nine origins each, mesh532 to mesh549. Their
            ' middle values -21.5, -17, -12.5 and -7.5 step by 4.5, 4.5 and 5.
            mtrl2.Translate(-47, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh532.DrawSubset(0)
            mtrl2.Translate(-40.5, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh533.DrawSubset(0)
            mtrl2.Translate(-31, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh534.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh535.DrawSubset(0)
            mtrl2.Translate(-17, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh536.DrawSubset(0)
            mtrl2.Translate(-12.5, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh537.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh538.DrawSubset(0)
            mtrl2.Translate(-1, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh539.DrawSubset(0)
            mtrl2.Translate(27, 0, -34)
            direct3DDevice_.Transform.World = mtrl2
            mesh540.DrawSubset(0)
            mtrl2.Translate(-47, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh541.DrawSubset(0)
            mtrl2.Translate(-40.5, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh542.DrawSubset(0)
            mtrl2.Translate(-31, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh543.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh544.DrawSubset(0)
            mtrl2.Translate(-17, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh545.DrawSubset(0)
            mtrl2.Translate(-12.5, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh546.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh547.DrawSubset(0)
            mtrl2.Translate(-1, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh548.DrawSubset(0)
            mtrl2.Translate(27, 0, -35)
            direct3DDevice_.Transform.World = mtrl2
            mesh549.DrawSubset(0)
            ' Row -36 keeps row -35's six eastern values, from -21.5 to 27. It replaces the three
            ' western ones with -49.5, -32 and -27.
            mtrl2.Translate(-49.5, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh550.DrawSubset(0)
            mtrl2.Translate(-32, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh551.DrawSubset(0)
            mtrl2.Translate(-27, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh552.DrawSubset(0)
            mtrl2.Translate(-21.5, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh553.DrawSubset(0)
            mtrl2.Translate(-17, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh554.DrawSubset(0)
            mtrl2.Translate(-12.5, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh555.DrawSubset(0)
            mtrl2.Translate(-7.5, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh556.DrawSubset(0)
            mtrl2.Translate(-1, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh557.DrawSubset(0)
            mtrl2.Translate(27, 0, -36)
            direct3DDevice_.Transform.World = mtrl2
            mesh558.DrawSubset(0)
            ' Row -37 has seven origins. x -45.5 and -38.5 begin here and repeat through row -40,
            ' while -32 continues through row -39.
            mtrl2.Translate(-49.5, 0, -37)
            direct3DDevice_.Transform.World = mtrl2
            mesh559.DrawSubset(0)
            mtrl2.Translate(-45.5, 0, -37)
            direct3DDevice_.Transform.World = mtrl2
            mesh560.DrawSubset(0)
            mtrl2.Translate(-38.5, 0, -37)
            direct3DDevice_.Transform.World = mtrl2
            mesh561.DrawSubset(0)
            mtrl2.Translate(-32, 0, -37)
            direct3DDevice_.Transform.World = mtrl2
            mesh562.DrawSubset(0)
            mtrl2.Translate(-27, 0, -37)
            direct3DDevice_.Transform.World = mtrl2
            mesh563.DrawSubset(0)
            mtrl2.Translate(-17, 0, -37)
            direct3DDevice_.Transform.World = mtrl2
            mesh564.DrawSubset(0)
            mtrl2.Translate(23, 0, -37)
            direct3DDevice_.Transform.World = mtrl2
            mesh565.DrawSubset(0)
            mtrl2.Translate(-49.5, 0, -38)
            direct3DDevice_.Transform.World = mtrl2
            mesh566.DrawSubset(0)
            mtrl2.Translate(-45.5, 0, -38)
            direct3DDevice_.Transform.World = mtrl2
            mesh567.DrawSubset(0)
            mtrl2.Translate(-38.5, 0, -38)
            direct3DDevice_.Transform.World = mtrl2
            mesh568.DrawSubset(0)
            mtrl2.Translate(-32, 0, -38)
            direct3DDevice_.Transform.World = mtrl2
            mesh569.DrawSubset(0)
            ' Rows -38 and -39 are identical, with five origins each. The 42.5 units from -32 to
            ' 10.5 hold no wall.
            mtrl2.Translate(10.5, 0, -38)
            direct3DDevice_.Transform.World = mtrl2
            mesh570.DrawSubset(0)
            mtrl2.Translate(-49.5, 0, -39)
            direct3DDevice_.Transform.World = mtrl2
            mesh571.DrawSubset(0)
            mtrl2.Translate(-45.5, 0, -39)
            direct3DDevice_.Transform.World = mtrl2
            mesh572.DrawSubset(0)
            mtrl2.Translate(-38.5, 0, -39)
            direct3DDevice_.Transform.World = mtrl2
            mesh573.DrawSubset(0)
            mtrl2.Translate(-32, 0, -39)
            direct3DDevice_.Transform.World = mtrl2
            mesh574.DrawSubset(0)
            mtrl2.Translate(10.5, 0, -39)
            direct3DDevice_.Transform.World = mtrl2
            mesh575.DrawSubset(0)
            ' Row -40 has four origins. Its eastern x 10.5 continues from the two rows above.
            mtrl2.Translate(-49.5, 0, -40)
            direct3DDevice_.Transform.World = mtrl2
            mesh576.DrawSubset(0)
            mtrl2.Translate(-45.5, 0, -40)
            direct3DDevice_.Transform.World = mtrl2
            mesh577.DrawSubset(0)
            mtrl2.Translate(-38.5, 0, -40)
            direct3DDevice_.Transform.World = mtrl2
            mesh578.DrawSubset(0)
            mtrl2.Translate(10.5, 0, -40)
            direct3DDevice_.Transform.World = mtrl2
            mesh579.DrawSubset(0)
            ' Row -41 has only two origins, at -49.5 and 6.5, 56 units apart. x 6.5 continues
            ' through row -43.
            mtrl2.Translate(-49.5, 0, -41)
            direct3DDevice_.Transform.World = mtrl2
            mesh580.DrawSubset(0)
            mtrl2.Translate(6.5, 0, -41)
            direct3DDevice_.Transform.World = mtrl2
            mesh581.DrawSubset(0)
            ' Rows -42 and -43 are identical, with origins at -49.5, -43 and 6.5.
            mtrl2.Translate(-49.5, 0, -42)
            direct3DDevice_.Transform.World = mtrl2
            mesh582.DrawSubset(0)
            mtrl2.Translate(-43, 0, -42)
            direct3DDevice_.Transform.World = mtrl2
            mesh583.DrawSubset(0)
            mtrl2.Translate(6.5, 0, -42)
            direct3DDevice_.Transform.World = mtrl2
            mesh584.DrawSubset(0)
            mtrl2.Translate(-49.5, 0, -43)
            direct3DDevice_.Transform.World = mtrl2
            mesh585.DrawSubset(0)
            mtrl2.Translate(-43, 0, -43)
            direct3DDevice_.Transform.World = mtrl2
            mesh586.DrawSubset(0)
            mtrl2.Translate(6.5, 0, -43)
            direct3DDevice_.Transform.World = mtrl2
            mesh587.DrawSubset(0)
            ' Row -44 has five origins. x -49.5 is the western origin of every row from -36 to
            ' -45.
            mtrl2.Translate(-49.5, 0, -44)
            direct3DDevice_.Transform.World = mtrl2
            mesh588.DrawSubset(0)
            mtrl2.Translate(-46, 0, -44)
            direct3DDevice_.Transform.World = mtrl2
            mesh589.DrawSubset(0)
            mtrl2.Translate(-41, 0, -44)
            direct3DDevice_.Transform.World = mtrl2
            mesh590.DrawSubset(0)
            mtrl2.Translate(-34, 0, -44)
            direct3DDevice_.Transform.World = mtrl2
            mesh591.DrawSubset(0)
            mtrl2.Translate(12.5, 0, -44)
            direct3DDevice_.Transform.World = mtrl2
            mesh592.DrawSubset(0)
            ' Row -45 shares -49.5, -41 and 12.5 with row -44 and adds -32 and -28.
            mtrl2.Translate(-49.5, 0, -45)
            direct3DDevice_.Transform.World = mtrl2
            mesh593.DrawSubset(0)
            mtrl2.Translate(-41, 0, -45)
            direct3DDevice_.Transform.World = mtrl2
            mesh594.DrawSubset(0)
            mtrl2.Translate(-32, 0, -45)
            direct3DDevice_.Transform.World = mtrl2
            mesh595.DrawSubset(0)
            mtrl2.Translate(-28, 0, -45)
            direct3DDevice_.Transform.World = mtrl2
            mesh596.DrawSubset(0)
            ' Row -45 is the goal's row. The goal's origin, x -26, lies between the walls at x -28
            ' and x 12.5.
            mtrl2.Translate(12.5, 0, -45)
            direct3DDevice_.Transform.World = mtrl2
            mesh597.DrawSubset(0)
            ' Rows -46 to -48 start at -42.5, and rows -46 and -47 also hold -32. The eastern
            ' origin is 10 in row -46 and 10.5 in the next two rows.
            mtrl2.Translate(-42.5, 0, -46)
            direct3DDevice_.Transform.World = mtrl2
            mesh598.DrawSubset(0)
            mtrl2.Translate(-32, 0, -46)
            direct3DDevice_.Transform.World = mtrl2
            mesh599.DrawSubset(0)
            mtrl2.Translate(10, 0, -46)
            direct3DDevice_.Transform.World = mtrl2
            mesh600.DrawSubset(0)
            mtrl2.Translate(-42.5, 0, -47)
            direct3DDevice_.Transform.World = mtrl2
            mesh601.DrawSubset(0)
            mtrl2.Translate(-32, 0, -47)
            direct3DDevice_.Transform.World = mtrl2
            mesh602.DrawSubset(0)
            mtrl2.Translate(10.5, 0, -47)
            direct3DDevice_.Transform.World = mtrl2
            mesh603.DrawSubset(0)
            mtrl2.Translate(-42.5, 0, -48)
            direct3DDevice_.Transform.World = mtrl2
            mesh604.DrawSubset(0)
            mtrl2.Translate(10.5, 0, -48)
            direct3DDevice_.Transform.World = mtrl2
            mesh605.DrawSubset(0)
            ' Rows -49 and -50 hold the single mesh at x 0, as at the north end of this maze.
            mtrl2.Translate(0, 0, -49)
            ' In the southern column, mesh606 at z -49 and mesh607 at z -50 both give a mesh
            ' number plus z of 557.
            direct3DDevice_.Transform.World = mtrl2
            mesh606.DrawSubset(0)
            ' The final position (0, 0, -50) matches mesh473's place in the first maze. Each maze
            ' therefore leaves the device's World at (0, 0, -50) when it finishes.
            mtrl2.Translate(0, 0, -50)
            direct3DDevice_.Transform.World = mtrl2
            ' mesh607 is the last wall. The two game_aa blocks match different values, so no frame
            ' draws both mazes.
            mesh607.DrawSubset(0)

        End If

        '３Dテキスト

        If game_aa = 0 Then
            ' Title screen. Any game_aa value other than 0, 1 or 2 matches none of the three
            ' blocks and leaves the frame black. mtrl3 starts from zero, so its ambient and
            ' specular stay black and only its diffuse and emissive colors show.
            Dim mtrl3 As Material
            ' mtrl3_2 is a zero Matrix until the Translate below replaces it. Dim inside an If
            ' block is scoped to that block, so the maze blocks' mtrl and mtrl2 are not visible
            ' here.
            Dim mtrl3_2 As Matrix
            ' Strong blue diffuse. It shows only where the point light reaches, which depends on
            ' camp_x and camp_z even on this screen.
            mtrl3.Diffuse = Color.FromArgb(20, 20, 250)
            ' The emissive keeps the text a dim blue even when the light is too far away.
            mtrl3.Emissive = Color.FromArgb(20, 20, 50)
            ' Assigning mtrl3 replaces whatever material was assigned last, for example a maze's
            ' wall material from a previous frame. Without this line, the text would take that
            ' material's colors.
            direct3DDevice_.Material = mtrl3
            ' The text is placed 3.45 units left of the origin, just below wall height, nine units
            ' along z. Translate replaces the matrix, so this offset is absolute.
            mtrl3_2.Translate(-3.45, -0.1, 9)
            ' The light sits 2.1 units above the text's y of -0.1. The text origin is therefore
            ' within the 20-unit range only while the horizontal distance from it to (camp_x,
            ' camp_z) is under about 19.9 units, since sqrt(20² − 2.1²) is about 19.9.
            direct3DDevice_.Transform.World = mtrl3_2
            ' Only subset 0 of the text mesh is drawn.
            mesh3DText.DrawSubset(0)

        End If

        ''''''''''''''''''''''''''''''
        '終了処理
        ''''''''''''''''''''''''''''''

        direct3DDevice_.EndScene()
        ' EndScene must come before Present. Present shows the finished back buffer. Any exception
        ' it raises also jumps to err1.
        direct3DDevice_.Present()
        ' Exit Sub keeps a successful frame from falling through into the error handler below.
        Exit Sub
' Every runtime error above lands here, from the first Clear to Present. There is no retry; any
' failure ends the program.
err1:
        ' The timer is stopped before the modal message box, so its Tick events do not keep firing
        ' while the box waits for the user.
        Timer1.Enabled = False
        ' Str puts a leading space before non-negative numbers. For example, error 91 with
        ' start_aa 1 and game_aa 2 gives " 91 1 2" at the end of the message. The End statement
        ' that follows stops the process at once, without the form's closing events or disposal.
        MsgBox("@@エラーが発生しました、プログラムを終了します" & Str(Err.Number) & Str(start_aa) & Str(game_aa), , "エラー")
        End

    End Sub


End Class
