' Stand-in for Managed DirectX's Direct3D, a renderer that can't be had here and is not rebuilt:
' the device keeps what the game sets and draws no mesh; Present fills the window with the
' colour last given to Clear.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Direct3D
    Public Enum DeviceType
        Hardware = 1
        Reference = 2
    End Enum

    <Flags()> Public Enum CreateFlags
        SoftwareVertexProcessing = &H20
        HardwareVertexProcessing = &H40
    End Enum

    Public Enum SwapEffect
        Discard = 1
    End Enum

    Public Enum DepthFormat
        D16 = 80
    End Enum

    <Flags()> Public Enum ClearFlags
        Target = 1
        ZBuffer = 2
    End Enum

    Public Enum LightType
        Point = 1
        Directional = 3
    End Enum

    Public Class PresentParameters
        Public Windowed, EnableAutoDepthStencil As Boolean
        Public SwapEffect As SwapEffect
        Public AutoDepthStencilFormat As DepthFormat
    End Class

    Public Structure Material
        Public Diffuse, Ambient, Specular, Emissive As Color
        Public SpecularSharpness As Single
    End Structure

    Public Class Light
        Public Type As LightType
        Public Position, Direction As Vector3
        Public Diffuse, Ambient As Color
        Public Attenuation0, Attenuation1, Attenuation2, Range As Single
        Public Enabled As Boolean

        ''' <summary>
        ''' Commit does nothing here, while Managed DirectX copies the light's fields to the device
        ''' with it; in this stub the fields only stay on the Light.
        ''' </summary>
        Public Sub Commit()
        End Sub
    End Class

    Public Class Lights
        Private ReadOnly items As New List(Of Light)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Light
            Get
                While items.Count <= index
                    items.Add(New Light())
                End While
                Return items(index)
            End Get
        End Property
    End Class

    Public Class Transforms
        Public View, Projection, World As Matrix
    End Class

    Public Class RenderStates
        Public ZBufferEnable, SpecularEnable As Boolean
    End Class

    Public Class Device
        Implements IDisposable

        Public ReadOnly RenderState As New RenderStates()
        Public ReadOnly Transform As New Transforms()
        Public ReadOnly Lights As New Lights()
        Public Material As Material
        Private ReadOnly renderWindow As Control
        Private clearColor As Color

        Public Sub New(ByVal adapter As Integer, ByVal deviceType As DeviceType, ByVal renderWindow As Control, ByVal behaviorFlags As CreateFlags, ByVal presentationParameters As PresentParameters)
            Me.renderWindow = renderWindow
        End Sub

        ''' <summary>
        ''' Only the colour is kept and the flags, depth and stencil are ignored, so even a Clear
        ''' without ClearFlags.Target changes what Present paints, unlike Direct3D, which then
        ''' leaves the render target alone.
        ''' </summary>
        Public Sub Clear(ByVal flags As ClearFlags, ByVal color As Color, ByVal zdepth As Single, ByVal stencil As Integer)
            clearColor = color
        End Sub

        Public Sub BeginScene()
        End Sub

        Public Sub EndScene()
        End Sub

        Public Sub Present()
            Using g As Graphics = renderWindow.CreateGraphics()
                g.Clear(clearColor)
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class Mesh
        Public Shared Function Box(ByVal device As Device, ByVal width As Single, ByVal height As Single, ByVal depth As Single) As Mesh
            Return New Mesh()
        End Function

        Public Shared Function Sphere(ByVal device As Device, ByVal radius As Single, ByVal slices As Integer, ByVal stacks As Integer) As Mesh
            Return New Mesh()
        End Function

        Public Shared Function TextFromFont(ByVal device As Device, ByVal font As Font, ByVal text As String, ByVal deviation As Single, ByVal extrusion As Single) As Mesh
            Return New Mesh()
        End Function

        Public Sub DrawSubset(ByVal attributeID As Integer)
        End Sub
    End Class
End Namespace
