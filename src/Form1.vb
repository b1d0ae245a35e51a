Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports Microsoft.DirectX
Imports Microsoft.DirectX.Direct3D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to this field. Assigning a new Label to the
    ''' field moves those handlers to the new object and detaches them from the old one, and the
    ''' same holds for every WithEvents field below. Friend makes the field reachable from anywhere
    ''' in the same assembly.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label3 stays Nothing until it is assigned, so setting its Text before then throws
    ''' NullReferenceException. A new Text value is painted only when the message loop next runs. A
    ''' long handler that changes Text several times therefore shows just the last value, once it
    ''' returns.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Text built with &amp; or ToString formats numbers by the current culture, so a Single
    ''' holding 1.5 shows as "1,5" wherever the comma is the decimal separator. Passing
    ''' CultureInfo.InvariantCulture to ToString gives "1.5" in every culture.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' This Windows Forms timer raises Tick on the form's own thread through the message queue. A
    ''' Tick handler can therefore update the labels directly without Invoke. Ticks never run at the
    ''' same time as each other or as menu handlers. A slow handler delays the next tick rather than
    ''' overlapping it. The timer's accuracy is coarse, so a time built up by counting ticks drifts
    ''' from real elapsed time.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The number in a MenuItem field name does not set where the item appears. Display order comes
    ''' from the item's index in its parent's MenuItems collection. An item shows up only after it
    ''' has been added to a MainMenu or to another MenuItem's collection.
    ''' </summary>
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' While Enabled is False, this item is drawn greyed out and choosing it in the menu raises no
    ''' Click, so its handlers do not run from the menu in that state.
    ''' </summary>
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Checked only draws a check mark beside the text, and clicking the item does not flip it. A
    ''' Click handler that wants a toggle has to assign Checked = Not Checked itself.
    ''' </summary>
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' With RadioCheck set to True, a checked item shows a dot instead of a tick. The menu does not
    ''' clear the other items, so one-of-several behaviour has to be kept by handlers that uncheck
    ''' the rest.
    ''' </summary>
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A MenuItem whose Text is exactly "-" is drawn as a separator line and cannot be chosen, so a
    ''' Click handler attached to it never runs from the menu.
    ''' </summary>
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Assigning a Shortcut value lets that key combination raise Click while the menu is closed,
    ''' as long as the form has focus and the item is enabled. ShowShortcut only decides whether the
    ''' keys are printed beside the text.
    ''' </summary>
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' An &amp; in Text marks the next character as the access key and is not displayed, so
    ''' "&amp;File" shows File with F underlined when keyboard cues are on. A literal ampersand
    ''' needs "&amp;&amp;".
    ''' </summary>
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' An item with children in its own MenuItems collection raises Popup just before that submenu
    ''' opens. A Popup handler is therefore the place to set Enabled or Checked on the children to
    ''' match the current state.
    ''' </summary>
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' PerformClick raises this item's Click from code and runs the same handlers a mouse click
    ''' would, on the form's thread, so a menu action can be started without a second copy of its
    ''' handler body.
    ''' </summary>
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Setting Visible to False hides the item and the remaining items close up around it. The item
    ''' stays in its collection and keeps its handlers, so it reappears unchanged when Visible is
    ''' set back to True.
    ''' </summary>
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Click passes an EventArgs that carries no data. A handler bound to several items through
    ''' Handles has to compare sender with these fields to learn which item was chosen.
    ''' </summary>
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Disposing the MainMenu that holds this item also disposes the items in its MenuItems
    ''' collection, so the menu items need no Dispose calls of their own.
    ''' </summary>
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A MainMenu appears on the window only while it is assigned to the form's Menu property.
    ''' Setting Menu to Nothing removes the bar but leaves this object and its items intact, so they
    ''' can be assigned again.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' UseMnemonic is True by default, so an &amp; in this label's Text is hidden and underlines
    ''' the next character. Text that may contain &amp; needs UseMnemonic set to False or the
    ''' ampersand doubled. Assigning Nothing to Text shows an empty label rather than throwing.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' j starts at 0. Because j is a field, its value persists between calls, and any method that
    ''' changes it changes it for every other method of the form.
    ''' </summary>
    Dim j As Integer
    ''' <summary>
    ''' All four names are Single because the single As clause applies to each of them, and the same
    ''' holds for the Single lists that follow. Each starts at 0.0 until code assigns it.
    ''' </summary>
    Dim camp_x, camp_y, camp_z, camp_itizi_x As Single
    ''' <summary>
    ''' camp_itizi_x is declared on the line above, together with camp_x, camp_y and camp_z, so
    ''' these three components are split across two declarations. A search or change that covers the
    ''' whole set has to include both lines.
    ''' </summary>
    Dim camp_itizi_y, camp_itizi_z As Single
    ''' <summary>
    ''' A Single keeps about seven significant digits, so small steps vanish on large values. Near
    ''' 100,000, neighbouring Singles are 2^-7 = 0.0078125 apart, so adding 0.001 to 100000 leaves
    ''' 100000. A running total kept in these fields drifts this way when it gathers many small
    ''' increments.
    ''' </summary>
    Dim camp_dm_x, camp_dm_y, camp_dm_z As Single
    ''' <summary>
    ''' A decimal literal such as 0.5 is a Double in Visual Basic, so an expression that mixes these
    ''' fields with such literals is computed in Double. Storing the result back needs a narrowing
    ''' conversion, which Option Strict On rejects at compile time unless the literal has the F
    ''' suffix, as in 0.5F.
    ''' </summary>
    Dim camp_dm_itizi_x, camp_dm_itizi_y, camp_dm_itizi_z As Single
    ''' <summary>
    ''' Visual Basic checks Integer arithmetic for overflow by default, so a sum past 2,147,483,647
    ''' throws OverflowException instead of wrapping. The / operator on two Integers returns a
    ''' Double: 7 / 2 is 3.5, while 7 \ 2 is 3. Assigning 3.5 back to an Integer rounds half to
    ''' even, giving 4.
    ''' </summary>
    Dim cam_hooko, cam_hookomae As Integer
    ''' <summary>
    ''' Dividing a nonzero Single by zero does not throw; it gives infinity, and 0 divided by 0
    ''' gives NaN. Once a NaN enters a calculation, every result built from it is NaN as well, so a
    ''' value derived from cam_j by division can turn invalid with no exception.
    ''' </summary>
    Dim cam_j As Single
    ''' <summary>
    ''' The camv_ and camv2_ triples are plain Single scalars, not Vector3 values. DirectX helpers
    ''' such as Vector3.Normalize or Vector3.Cross can use them only after a Vector3 has been built
    ''' from each triple. A result meant for these fields has to be copied back one component at a
    ''' time.
    ''' </summary>
    Dim camv_x, camv_y, camv_z, camv2_x, camv2_y, camv2_z As Single
    ''' <summary>
    ''' Math.Sin and Math.Cos take a Double in radians, so angle widens to Double when passed in,
    ''' and the result must be narrowed to store it in a Single. A value in degrees needs
    ''' multiplying by Math.PI / 180 first, because Math.Sin(90) reads 90 as radians and returns
    ''' about 0.894, not 1.
    ''' </summary>
    Dim angle As Single
    ''' <summary>
    ''' All four names here are Integer and start at 0. An Integer holds values up to 2,147,483,647.
    ''' </summary>
    Dim time_aa As Integer
    ''' <summary>
    ''' A counter raised by one on every Timer1 tick would reach the Integer limit only after
    ''' 2,147,483,647 ticks. At a 100 ms Interval that is about 214,748,365 seconds, roughly 6.8
    ''' years of running.
    ''' </summary>
    Dim ta As Integer
    ''' <summary>
    ''' An expression such as tb - ta stays Integer, and multiplying an Integer count by 1000
    ''' overflows once the count passes 2,147,483. For example, 3,000,000 * 1000 throws
    ''' OverflowException, while converting one operand with CLng first widens the product to Long.
    ''' </summary>
    Dim tb As Integer
    ''' <summary>
    ''' time_mode starts at 0 like the other Integer fields, so any branch on it sees 0 until
    ''' something assigns it. A Select Case on it with no matching Case and no Case Else runs no
    ''' branch at all.
    ''' </summary>
    Dim time_mode As Integer
    ''' <summary>
    ''' A String field starts as Nothing, not as a zero-length string, so calling a member such as
    ''' Length on pass_aa before it is assigned throws NullReferenceException. The same applies to
    ''' path_aa below.
    ''' </summary>
    Dim pass_aa As String
    ''' <summary>
    ''' In Visual Basic, path_aa = "" is True while path_aa is still Nothing, because the = operator
    ''' treats Nothing as an empty string, yet path_aa.Length throws. String.IsNullOrEmpty treats
    ''' both cases alike. System.IO.Path.Combine puts one separator between parts, which &amp;
    ''' concatenation can leave doubled or missing.
    ''' </summary>
    Dim path_aa As String

    ''' <summary>
    ''' Vector3 is a structure, so copying position_ into a local copies its values. Setting X on
    ''' that copy leaves position_ unchanged until the copy is assigned back. It starts at (0, 0,
    ''' 0), and Protected lets derived forms change it.
    ''' </summary>
    Protected position_ As Microsoft.DirectX.Vector3
    ''' <summary>
    ''' Disposing this container disposes every component added to it, so a component placed here
    ''' needs no separate Dispose call.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' A Direct3D device owns the resources created from it, so each mesh below can only be drawn
    ''' with the device that made it. The field is Nothing until a device is created, and any call
    ''' through it before then throws NullReferenceException.
    ''' </summary>
    Protected direct3DDevice_ As Microsoft.DirectX.Direct3D.Device

    ''' <summary>
    ''' Each Mesh holds unmanaged vertex and index buffers that the garbage collector does not free
    ''' promptly, and these are released by calling Dispose. That covers mesh3DText as well. A field
    ''' that was never loaded stays Nothing, and calling Dispose or DrawSubset on it throws
    ''' NullReferenceException.
    ''' </summary>
    Private meshfloor As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' DrawSubset draws one attribute group of a mesh. A mesh loaded with several materials has one
    ''' group per material, numbered from 0, and each group needs its own DrawSubset call with its
    ''' material and texture set on the device beforehand. Without that, every group is drawn with
    ''' whatever was set last.
    ''' </summary>
    Private meshgoal As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' mesh1 through mesh607 are 607 separate fields rather than an array, so no loop can reach
    ''' them by number. Code that loads, draws or releases them must name each field on its own, and
    ''' adding one means declaring another field here.
    ''' </summary>
    Private mesh1 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Each of these references takes 8 bytes in a 64-bit process and 4 in a 32-bit one. The
    ''' numbered series therefore costs 4,856 or 2,428 bytes per Form1 instance even when no mesh is
    ''' loaded, apart from the buffers that each loaded Mesh owns.
    ''' </summary>
    Private mesh2 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh3 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh4 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh5 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh6 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh7 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh8 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh9 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh10 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh11 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh12 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh13 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh14 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh15 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh16 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh17 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh18 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh19 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh20 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh21 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh22 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh23 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh24 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh25 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh26 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh27 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh28 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh29 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh30 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh31 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh32 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh33 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh34 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh35 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh36 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh37 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh38 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh39 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh40 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh41 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh42 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh43 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh44 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Device.Transform.World stays in effect after a draw. A mesh meant to appear at its own
    ''' position needs the world matrix set just before its DrawSubset call, or it is drawn with the
    ''' matrix left over from the previous draw.
    ''' </summary>
    Private mesh45 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh46 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh47 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh48 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh49 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh50 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh51 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh52 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh53 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh54 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh55 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh56 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh57 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh58 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh59 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh60 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh61 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh62 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh63 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh64 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh65 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh66 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh67 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh68 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh69 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Form1 disposes its components container, but a Mesh is not a component held in that
    ''' container. Closing the form therefore releases none of these meshes unless code calls
    ''' Dispose on each field.
    ''' </summary>
    Private mesh70 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh71 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh72 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh73 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh74 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh75 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh76 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh77 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh78 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh79 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh80 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh81 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh82 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh83 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh84 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh85 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh86 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh87 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh88 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh89 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh90 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh91 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh92 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh93 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh94 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Drawing through these fields is valid only between the device's BeginScene and EndScene
    ''' calls. Present has to follow EndScene before the frame appears in the window.
    ''' </summary>
    Private mesh95 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh96 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh97 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh98 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh99 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh100 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh101 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh102 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh103 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh104 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh105 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh106 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh107 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh108 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh109 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh110 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh111 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh112 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh113 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh114 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh115 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh116 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh117 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh118 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh119 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh120 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh121 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh122 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh123 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh124 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh125 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh126 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh127 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh128 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh129 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh130 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh131 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh132 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh133 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh134 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh135 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh136 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh137 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh138 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh139 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh140 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh141 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh142 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh143 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh144 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Before Device.Reset, every mesh created in the default pool has to be disposed, then
    ''' recreated after the reset. Meshes created with MeshFlags.Managed are kept by Direct3D and
    ''' survive the reset unchanged.
    ''' </summary>
    Private mesh145 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh146 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh147 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh148 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh149 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh150 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh151 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh152 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh153 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh154 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh155 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh156 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh157 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh158 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh159 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh160 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh161 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh162 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh163 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh164 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh165 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh166 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh167 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh168 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh169 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh170 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh171 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh172 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh173 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh174 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh175 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh176 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh177 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh178 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh179 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh180 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh181 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh182 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh183 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh184 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh185 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh186 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh187 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh188 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh189 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh190 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh191 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh192 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh193 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh194 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Each DrawSubset is a separate draw call with its own CPU cost, so the cost grows with every
    ''' mesh and subset drawn. Drawing all 607 numbered meshes with one subset each means 607 calls
    ''' per frame.
    ''' </summary>
    Private mesh195 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh196 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh197 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh198 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh199 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh200 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh201 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh202 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh203 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh204 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh205 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh206 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh207 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh208 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh209 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh210 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh211 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh212 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh213 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh214 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh215 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh216 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh217 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh218 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh219 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh220 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh221 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh222 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh223 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh224 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh225 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh226 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh227 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh228 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh229 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh230 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh231 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh232 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh233 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh234 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh235 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh236 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh237 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh238 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh239 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh240 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh241 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh242 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh243 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh244 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' These fields are Private, while position_ and direct3DDevice_ are Protected. A form derived
    ''' from Form1 can reach the device but not these meshes, so loading, drawing and releasing them
    ''' has to stay inside Form1.
    ''' </summary>
    Private mesh245 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh246 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh247 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh248 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh249 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh250 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh251 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh252 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh253 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh254 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh255 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh256 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh257 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh258 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh259 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh260 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh261 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh262 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh263 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh264 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh265 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh266 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh267 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh268 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh269 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh270 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh271 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh272 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh273 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh274 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh275 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh276 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh277 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh278 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh279 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh280 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh281 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh282 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh283 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh284 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh285 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh286 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh287 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh288 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh289 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh290 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh291 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh292 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh293 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh294 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Mesh.FromFile throws when the file is missing or unreadable. If meshes are loaded one after
    ''' another and one load fails, fields assigned before it keep their meshes and those after it
    ''' stay Nothing, unless each load catches its own exception.
    ''' </summary>
    Private mesh295 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh296 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh297 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh298 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh299 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh300 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh301 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh302 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh303 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh304 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh305 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh306 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh307 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh308 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh309 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh310 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh311 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh312 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh313 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh314 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh315 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh316 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh317 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh318 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh319 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh320 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh321 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh322 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh323 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh324 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh325 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh326 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh327 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh328 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh329 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh330 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh331 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh332 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh333 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh334 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh335 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh336 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh337 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh338 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh339 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh340 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh341 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh342 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh343 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh344 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Assigning a new mesh to a field that already holds one drops the reference to the old mesh
    ''' without releasing its buffers. The old mesh needs Dispose before the field is overwritten.
    ''' </summary>
    Private mesh345 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh346 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh347 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh348 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh349 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh350 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh351 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh352 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh353 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh354 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh355 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh356 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh357 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh358 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh359 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh360 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh361 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh362 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh363 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh364 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh365 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh366 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh367 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh368 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh369 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh370 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh371 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh372 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh373 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh374 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh375 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh376 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh377 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh378 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh379 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh380 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh381 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh382 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh383 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh384 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh385 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh386 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh387 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh388 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh389 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh390 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh391 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh392 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh393 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh394 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Setting a field back to Nothing after Dispose lets an Is Nothing test tell a released mesh
    ''' from a live one. A disposed Mesh that is still referenced cannot be drawn.
    ''' </summary>
    Private mesh395 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh396 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh397 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh398 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh399 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh400 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh401 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh402 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh403 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh404 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh405 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh406 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh407 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh408 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh409 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh410 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh411 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh412 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh413 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh414 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh415 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh416 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh417 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh418 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh419 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh420 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh421 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh422 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh423 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh424 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh425 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh426 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh427 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh428 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh429 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh430 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh431 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh432 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh433 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh434 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh435 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh436 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh437 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh438 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh439 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh440 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh441 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh442 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh443 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh444 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Lighting is computed from vertex normals. With lighting on, a mesh whose vertex format has
    ''' no normal gets only ambient and emissive light. Mesh.ComputeNormals can fill normals only
    ''' when the vertex format already includes them.
    ''' </summary>
    Private mesh445 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh446 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh447 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh448 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh449 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh450 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh451 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh452 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh453 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh454 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh455 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh456 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh457 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh458 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh459 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh460 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh461 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh462 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh463 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh464 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh465 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh466 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh467 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh468 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh469 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh470 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh471 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh472 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh473 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh474 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh475 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh476 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh477 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh478 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh479 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh480 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh481 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh482 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh483 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh484 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh485 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh486 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh487 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh488 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh489 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh490 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh491 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh492 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh493 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh494 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Mesh.Intersect tests a ray in the mesh's own coordinates. A ray given in world space must
    ''' first be transformed by the inverse of the world matrix used to draw that mesh, or the hit
    ''' test checks the wrong place.
    ''' </summary>
    Private mesh495 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh496 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh497 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh498 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh499 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh500 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh501 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh502 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh503 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh504 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh505 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh506 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh507 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh508 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh509 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh510 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh511 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh512 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh513 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh514 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh515 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh516 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh517 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh518 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh519 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh520 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh521 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh522 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh523 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh524 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh525 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh526 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh527 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh528 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh529 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh530 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh531 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh532 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh533 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh534 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh535 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh536 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh537 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh538 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh539 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh540 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh541 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh542 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh543 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh544 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Mesh.FromFile resolves a relative path against the current directory, not the executable's
    ''' folder, and a file dialog can change that directory. Application.StartupPath gives the
    ''' executable's folder for building full paths.
    ''' </summary>
    Private mesh545 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh546 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh547 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh548 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh549 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh550 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh551 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh552 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh553 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh554 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh555 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh556 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh557 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh558 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh559 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh560 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh561 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh562 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh563 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh564 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh565 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh566 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh567 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh568 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh569 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh570 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh571 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh572 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh573 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh574 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh575 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh576 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh577 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh578 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh579 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh580 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh581 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh582 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh583 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh584 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh585 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh586 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh587 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh588 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh589 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh590 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh591 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh592 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh593 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh594 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' Textures named inside a mesh file are not loaded with the mesh. The ExtendedMaterial entries
    ''' that Mesh.FromFile returns give only each subset's texture file name, which has to be loaded
    ''' separately, for example with TextureLoader.FromFile.
    ''' </summary>
    Private mesh595 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh596 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh597 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh598 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh599 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh600 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh601 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh602 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh603 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh604 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh605 As Microsoft.DirectX.Direct3D.Mesh
    Private mesh606 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' mesh607 is the last field of the numbered series, so code that handles the series name by
    ''' name ends here and still has to deal with meshfloor, meshgoal and mesh3DText on their own.
    ''' </summary>
    Private mesh607 As Microsoft.DirectX.Direct3D.Mesh
    ''' <summary>
    ''' mesh3DText sits outside the numbered series and apart from meshfloor and meshgoal. Release
    ''' and draw code has to name it on its own, alongside them.
    ''' </summary>
    Private mesh3DText As Microsoft.DirectX.Direct3D.Mesh
End Class
