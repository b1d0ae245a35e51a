' Stand-in for Managed DirectX (Microsoft.DirectX), which can't be had here: only the vector and
' matrix members that the game calls, doing Direct3D's left-handed math.
Public Structure Vector3
    ''' <summary>
    ''' Only the three components and a constructor exist here, unlike the Managed DirectX Vector3,
    ''' which also has arithmetic operators and methods such as Length.
    ''' </summary>
    Public X, Y, Z As Single

    Public Sub New(ByVal valueX As Single, ByVal valueY As Single, ByVal valueZ As Single)
        X = valueX
        Y = valueY
        Z = valueZ
    End Sub
End Structure

Public Structure Matrix
    Public M11, M12, M13, M14, M21, M22, M23, M24 As Single
    Public M31, M32, M33, M34, M41, M42, M43, M44 As Single

    ''' <summary>Replaces the whole matrix with a translation by (x, y, z).</summary>
    Public Sub Translate(ByVal x As Single, ByVal y As Single, ByVal z As Single)
        M12 = 0 : M13 = 0 : M14 = 0 : M21 = 0 : M23 = 0 : M24 = 0 : M31 = 0 : M32 = 0 : M34 = 0
        M11 = 1 : M22 = 1 : M33 = 1 : M44 = 1
        M41 = x : M42 = y : M43 = z
    End Sub

    Public Shared Function LookAtLH(ByVal cameraPosition As Vector3, ByVal cameraTarget As Vector3, ByVal cameraUpVector As Vector3) As Matrix
        Dim zAxis As Vector3 = Normalize(New Vector3(cameraTarget.X - cameraPosition.X, cameraTarget.Y - cameraPosition.Y, cameraTarget.Z - cameraPosition.Z))
        Dim xAxis As Vector3 = Normalize(Cross(cameraUpVector, zAxis))
        Dim yAxis As Vector3 = Cross(zAxis, xAxis)
        Return New Matrix With {
            .M11 = xAxis.X, .M12 = yAxis.X, .M13 = zAxis.X,
            .M21 = xAxis.Y, .M22 = yAxis.Y, .M23 = zAxis.Y,
            .M31 = xAxis.Z, .M32 = yAxis.Z, .M33 = zAxis.Z,
            .M41 = -Dot(xAxis, cameraPosition), .M42 = -Dot(yAxis, cameraPosition), .M43 = -Dot(zAxis, cameraPosition), .M44 = 1}
    End Function

    Public Shared Function PerspectiveFovLH(ByVal fieldOfViewY As Single, ByVal aspectRatio As Single, ByVal znearPlane As Single, ByVal zfarPlane As Single) As Matrix
        Dim yScale As Single = CSng(1 / Math.Tan(fieldOfViewY / 2))
        Return New Matrix With {
            .M11 = yScale / aspectRatio, .M22 = yScale,
            .M33 = zfarPlane / (zfarPlane - znearPlane), .M34 = 1,
            .M43 = -znearPlane * zfarPlane / (zfarPlane - znearPlane)}
    End Function

    ''' <summary>
    ''' Cross, Dot and Normalize are private helpers of Matrix in this stub, whereas Managed DirectX
    ''' has them as public shared members of Vector3.
    ''' </summary>
    Private Shared Function Cross(ByVal a As Vector3, ByVal b As Vector3) As Vector3
        Return New Vector3(a.Y * b.Z - a.Z * b.Y, a.Z * b.X - a.X * b.Z, a.X * b.Y - a.Y * b.X)
    End Function

    Private Shared Function Dot(ByVal a As Vector3, ByVal b As Vector3) As Single
        Return a.X * b.X + a.Y * b.Y + a.Z * b.Z
    End Function

    Private Shared Function Normalize(ByVal v As Vector3) As Vector3
        Dim length As Single = CSng(Math.Sqrt(Dot(v, v)))
        Return New Vector3(v.X / length, v.Y / length, v.Z / length)
    End Function
End Structure
