' Declares one part of the partial MainWin form: its controls and the form-level variables its
' methods share. The controls are an OpenGL view, a menu bar, a toolbar and a status strip, a tab
' control of text boxes, buttons, check boxes and combo boxes, file, folder and color dialogs, and
' four Windows Forms timers. Partial merges every declaration of MainWin into one class, so each
' field here is a single per-form value that every method of the class can reach, and it keeps
' that value between calls. Nothing is initialized here, so each field starts at its type's
' default (Nothing, 0 or False) until some method assigns it. Option Compare Text acts only on
' string comparisons written in this source file, where "Abc" = "ABC" is True; comparisons in
' other files of the class keep their own setting.
Option Compare Text

Imports Tao.OpenGl
Imports Tao.DevIl
Imports Tao.FreeGlut
Imports System.Math
Imports System.Threading
Imports System.GC
Imports System.IO
Imports System.IntPtr
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Convert
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Buffer
Imports System.Resources
Imports System.Threading.Monitor
Imports Tao.Platform.Windows
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainWin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods subscribe to these controls' events through Handles clauses.
    ''' Assigning a new object to such a field detaches the handlers from the old object and
    ''' attaches them to the new one, and assigning Nothing detaches them. Each dialog is its own
    ''' instance and keeps its FileName and InitialDirectory between ShowDialog calls, so a dialog
    ''' reused for a different purpose opens at the last file picked in it.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ActorSelectorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VertexSelectorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VertexWelderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents ContextMenuStrip5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ClearSkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloudySkyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread through the message loop. A Tick handler
    ''' therefore never overlaps another UI event handler or another tick, and a slow handler holds
    ''' up input and painting until it returns. Ticks fire only while Enabled is True, and the same
    ''' holds for Timer1, Timer3 and Timer4.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning a Value outside Minimum..Maximum throws ArgumentOutOfRangeException, so a computed
    ''' value has to be clamped before it is assigned. With a range of 0 to 10, setting 11 throws
    ''' rather than stopping at 10. TrackBar1 follows the same rule.
    ''' </summary>
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenModelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeaturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MouseToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaunchROMInPJ64ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlsInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveChangesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents RenderModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewingMeshToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollisionMeshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrimitiveTypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog3 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FilledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WireframeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZeldaResourceExtractorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportCSVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ResetSelectedVerticesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetAllGraphicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetAllCollisionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TriangleEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AxesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip7 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SinglePointToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetSelectedActorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetAllActorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetAllSceneActorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerMeshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents FlagsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddPresetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog5 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AllSharedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no entry is selected, so code that
    ''' uses SelectedIndex as a list index has to check for -1 first. This applies to every combo
    ''' box on the form.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Value must stay within Minimum..Maximum or the assignment throws
    ''' ArgumentOutOfRangeException. With Maximum 100, a step that would move it from 95 to 105 has
    ''' to be capped at 100 first.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' With AutoCheck on, checking a radio button unchecks its siblings in the same parent
    ''' container, so only one button per container is checked at a time. CheckedChanged is raised
    ''' both for the button being cleared and for the one being set, so a handler runs twice per
    ''' switch.
    ''' </summary>
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Movement As System.Windows.Forms.GroupBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllRoomActorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllSceneActorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents WeldModesingleAndAllSharedOnlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents ReloadCurrentFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents SearchForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Tao's SimpleOpenGlControl owns a Win32 OpenGL rendering context, and InitializeContexts must
    ''' run before any Gl call can draw into it. Gl calls act on whichever context is current on the
    ''' calling thread, so they belong on the thread that created this control's context.
    ''' SwapBuffers presents the finished frame.
    ''' </summary>
    Friend WithEvents SimpleOpenGlControl1 As Tao.Platform.Windows.SimpleOpenGlControl
    Friend WithEvents SelectAllGraphicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllCollisionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Disposing an IContainer also disposes every component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LoadActorGFX As System.Windows.Forms.OpenFileDialog

    ''' <summary>
    ''' A Dim at class level declares a Private field. An ArrayList stores each element as Object:
    ''' numbers added to it are boxed and must be converted back when read, and Add does not check
    ''' an element's type. Each ArrayList field in this file is Nothing until it is assigned a New
    ''' ArrayList, and calling Add or Count before that throws NullReferenceException.
    ''' </summary>
    Dim ShadePoly As ArrayList
    ''' <summary>
    ''' Byte holds 0 to 255. Under VB's default integer overflow checking, storing 255 + 1 back into
    ''' a Byte throws OverflowException instead of wrapping to 0. ambt has the same range.
    ''' </summary>
    Dim MBlurInc As Byte
    Dim maxaniso() As Single
    Dim CommandNow As ArrayList
    Dim foundcol As Boolean, rlsc As String
    Dim weldautooff As Boolean
    Dim texenvmode As ArrayList
    Dim objtexcnt As Integer
    Dim changetexenvm As ArrayList
    Dim mpick As Boolean
    ''' <summary>
    ''' Short holds -32768 to 32767, and under default checking, storing 40000 into one throws
    ''' OverflowException. tcx, tcy and tcz have the same range.
    ''' </summary>
    Dim ul As Short, vl As Short
    Dim meshw As Integer, vertw As Integer
    Dim weld As Boolean
    ''' <summary>
    ''' An array declared with () and no bounds is Nothing until ReDim gives it a size, and ReDim
    ''' x(9) creates ten elements, 0 through 9. ReDim without Preserve allocates a fresh array with
    ''' every element at its default, which is False for these Boolean arrays. ReDim Preserve keeps
    ''' the existing values but can resize only the last dimension.
    ''' </summary>
    Dim changepos() As Boolean
    Dim cmdoff As ArrayList
    Dim agrbuff As ArrayList
    Dim anobuff As ArrayList
    Dim avarbuff As ArrayList
    Dim adescbuff As ArrayList
    Dim ambience As Boolean
    Dim usevertcolor As ArrayList
    Dim working As Boolean
    ''' <summary>
    ''' A FileStream keeps its OS file handle open from creation until Close or Dispose. While it is
    ''' open with a share mode that denies access, any other attempt to open the same path fails
    ''' with IOException. Because the field outlives a single method, a method that returns before
    ''' closing it leaves the file held for later calls.
    ''' </summary>
    Dim texfile As FileStream
    Dim CollisionVerts As VertexCollision
    Dim CollisionPolies As PolygonCollision
    Dim cv As Integer, sv As Integer
    Dim hide0() As Boolean
    Dim decal As ArrayList
    Dim vertexcolors1 As Boolean
    Dim alphat As Boolean
    Dim maininfo As String
    Dim beentex As ArrayList
    Dim draworder As ArrayList
    Dim reset() As Boolean
    Dim vtmode As Integer
    Dim sellink As ArrayList
    Dim ctris() As CTriSelect
    Dim n As String()
    ''' <summary>
    ''' This is an array of ArrayList references. ReDim creates the slots, but every slot is
    ''' Nothing, so each one needs its own New ArrayList before Add is called. PolyInd follows the
    ''' same rule.
    ''' </summary>
    Dim CombineArray() As ArrayList
    Dim ArraySize As ArrayList
    Dim y As Integer
    Dim mesht As Boolean
    Dim bpp As Integer
    Dim imageformat As Integer
    Dim tbl As Boolean
    Dim UsePrimColor As ArrayList
    Dim UseTexEnv As ArrayList
    Dim changedec As ArrayList
    Dim i2t As Integer
    Dim foundmc As Boolean
    Dim timerstr As String
    Dim typecol As Integer
    Dim axestr As String
    ''' <summary>
    ''' A Process holds an OS handle to the program it started until Close or Dispose. WaitForExit
    ''' blocks the calling thread, so calling it on the UI thread freezes the form until the program
    ''' ends. ExitCode can only be read after the process has exited.
    ''' </summary>
    Dim crc As Process
    Dim cfix As Process
    Dim seltype As String
    Dim coltypes As ArrayList
    Dim coltypeoff As ArrayList
    Dim UseShade As ArrayList
    ''' <summary>
    ''' i and i1 to i4 are fields, not locals. They keep their values between calls and every method
    ''' of the form shares them. If a method loops on one of them and calls another method that
    ''' assigns the same field, the outer loop continues from whatever value the inner method left.
    ''' </summary>
    Dim i As Integer
    Dim i1 As Integer
    Dim i2 As Integer
    Dim i3 As Integer
    Dim i4 As Integer
    Dim csvpolyind As ArrayList
    Dim stoprend As Boolean, ctb As Boolean, ctri As ArrayList
    Dim polycnt As Integer
    Dim col1 As Integer
    Dim tr5 As ArrayList
    Dim tg5 As ArrayList
    Dim tb5 As ArrayList
    Dim physgrp() As Integer, physgrpc() As Integer
    Dim su As String, colch As Integer, foundt As Boolean
    Dim fnsc As Boolean, fnrm As Boolean, fnobj As Boolean
    Dim cached As Boolean, lockstate As Boolean, changevert() As Boolean

    Dim meshc As Boolean, texc As Boolean, ambt As Byte, texbackto As Integer
    Dim test12 As Boolean, meshcolorch As ArrayList, selvertc As ArrayList, hexv As Boolean
    Dim colr As ArrayList
    Dim tcx As Short, tcy As Short, tcz As Short
    Private dbfile As String
    ''' <summary>
    ''' ReadLine returns Nothing at the end of the stream, so a read loop has to test for Nothing.
    ''' The reader only moves forward. Reading from an earlier point means seeking BaseStream and
    ''' then calling DiscardBufferedData, or the reader returns stale buffered text.
    ''' </summary>
    Private actordb As StreamReader
    Private actorindex As String
    ''' <summary>
    ''' In VB.NET a single As clause after a comma-separated list applies to every name in it, so i8
    ''' and yfac are both Integer.
    ''' </summary>
    Private i8, yfac As Integer
    Dim OBJVertices() As OBJPoints, OBJPolygons() As OBJFaces, OBJTexCoord() As OBJUVs
    Dim toolsens As Single, clickbtn As Boolean, btnno As Integer
    Dim texfil As Integer, tp As Integer, prim As Integer, primcnt As Integer
    Dim tptext As String
    Dim Vertices() As Vertex3D, Polygons() As Polygon3D, objtextures() As UInteger
    ''' <summary>
    ''' PrimR, PrimG, PrimB and PrimA are independent ArrayLists, and nothing keeps their lengths
    ''' equal. Code that reads them at one shared index must add to and remove from all four
    ''' together. Otherwise the index can fall outside one of them and throw
    ''' ArgumentOutOfRangeException. TexEnvR to TexEnvA and the tr, tg, tb lists and their numbered
    ''' variants are grouped the same way.
    ''' </summary>
    Dim selvert As ArrayList, selmesh As ArrayList, PrimR As ArrayList, PrimG As ArrayList, PrimB As ArrayList, PrimA As ArrayList
    Dim TexEnvR As ArrayList, TexEnvG As ArrayList, TexEnvB As ArrayList, TexEnvA As ArrayList
    Dim FPSCount As Integer, FPSCountSTR As String, dlcount As Integer
    Dim changetex As ArrayList
    Dim dimensiontest() As Integer
    Dim gameplaykeep As FileStream, dangenkeep As FileStream, fieldkeep As FileStream
    ''' <summary>
    ''' UInteger cannot go below 0. Under default checking, texoff - 1 with texoff at 0 throws
    ''' OverflowException instead of wrapping to 4294967295. ActorBox, declared as UInt32, is the
    ''' same type.
    ''' </summary>
    Dim formattest() As Byte, banktest As Byte, wraptest() As Byte, linesizetest() As Byte, texoff As UInteger
    Dim formatfind As Integer, xmode As Integer, ymode As Integer
    Dim texwidth As Integer, texheight As Integer, texbytes As Integer
    Dim imagearray() As Byte, newimagearray() As Byte, palette() As Byte, extracted As color4c
    Dim texcnt As Integer
    Dim ulength As ArrayList, vlength As ArrayList
    Dim texno As Integer
    Dim dump As Boolean
    Dim returnto As Integer, bankuse As Integer, texfilename As ArrayList, texinfo As ArrayList
    Dim ElapsedTime As Integer, current As Integer
    Dim weldpos() As Boolean
    Dim key_w As Boolean, key_a As Boolean, key_s As Boolean, key_d As Boolean
    Dim key_q As Boolean, key_e As Boolean, key_u As Boolean, key_o As Boolean
    Dim key_up As Boolean, key_lf As Boolean, key_dn As Boolean, key_rt As Boolean
    Dim key_ctrl As Boolean, key_alt As Boolean, question As Boolean
    Dim SaveOff As Integer, rendersc As Boolean, renderobj As Boolean
    Dim MouseLeft As Boolean, MouseRight As Boolean, run As Integer
    Dim AxisGuideDList As UInteger, MouseMiddle As Boolean
    Dim dumpto As String, EPDLoad As Boolean
    Dim xrot As Double, yrot As Double, zrot As Double, ActorBox As UInt32, iniwrite As iniwriter
    Dim wireframe As Boolean, ArrayOff As ArrayList, PolyInd() As ArrayList, PolyStart As ArrayList
    ''' <summary>
    ''' Int32() is the same type as Integer(). The array is Nothing until it is created, so anything
    ''' that writes into it by index needs it sized first.
    ''' </summary>
    Dim viewport As Int32(), newx As Double, newy As Double, oldx As Double, oldy As Double
    Dim getobjectsets() As Integer
    ''' <summary>
    ''' A BufferedStream holds written bytes in memory until Flush, Close or a full buffer sends
    ''' them on. Data written through scene is not in the underlying file until one of those
    ''' happens. Disposing a BufferedStream also disposes the stream it wraps. filebuff behaves the
    ''' same way.
    ''' </summary>
    Dim scenefile As FileStream, scene As BufferedStream, maploaded As Boolean
    Dim actorfound As Integer, actorposoff() As Integer, xrotd As Double, yrotd As Double, zrotd As Double
    Dim identity As String, selmode As Boolean
    ''' <summary>
    ''' A Random created without a seed takes its seed from the system clock, so two instances
    ''' created within the same clock tick produce identical sequences. One shared instance avoids
    ''' that. Next(a, b) returns values from a up to b - 1, so Next(0, 256) yields 0 to 255.
    ''' </summary>
    Dim rand As Random, tr As ArrayList, tg As ArrayList, tb As ArrayList
    Dim tr1 As ArrayList, tg1 As ArrayList, tb1 As ArrayList, tr3 As ArrayList, tg3 As ArrayList, tb3 As ArrayList
    ''' <summary>
    ''' Point is a structure, so oldLocalMouse = LocalMouse copies X and Y, and later changes to
    ''' LocalMouse leave oldLocalMouse as it was. A difference taken component-wise from (100, 90)
    ''' to (120, 80) is +20 in X and -10 in Y.
    ''' </summary>
    Dim objoff As Integer, LocalMouse As Point, oldLocalMouse As Point, actorsel As Boolean, vertexsel As Boolean
    Dim cameraonly As Boolean, showcdialog As Boolean
    Dim Dx As Integer, Dy As Integer, Dz As Integer, Dy1 As Integer, Dx1 As Integer, vertmode As Integer
    Dim pixel() As Byte, actored As Boolean, final3dpos() As Double, clicks() As Integer
    Dim oldposx As Double, oldposy As Double, oldposz As Double, myownsc As Boolean, myownrm As Boolean
    Dim selectedind As Integer, selectedinddr As Integer, tick As Integer, selectedindcol As Integer
    Dim grabxyz As Integer, oldoff As String, savenameobj As String, savenamesc As String, watersave As Integer
    Dim musicsave As Integer, linkr As Integer, zlestart16 As Integer, zleend16 As Integer
    Dim zlestart6 As Integer, zleend6 As Integer, curcol As Integer, exitoff As Integer
    Dim colvar As ArrayList, trisel As Boolean, movest As Integer, myownobj As Boolean
    Dim actorld As FileStream, filebuff As BufferedStream, t As Integer, ff As Byte
    Dim imgstr As String, formatbyte As String, linesize As Integer, tm As Integer, t1 As Integer
    ''' <summary>
    ''' UInt16 holds 0 to 65535. Under default checking, storing 40000 + 30000 in one throws
    ''' OverflowException rather than wrapping around.
    ''' </summary>
    Dim tc As Boolean, A As UInt16, B As UInt16, C As UInt16, comb5 As Integer, comb7 As Integer
    Dim texenvir As Single()

    ''' <summary>
    ''' objects and objectss are two separate lists despite their nearly identical names, and both
    ''' are Nothing until assigned.
    ''' </summary>
    Dim objects As ArrayList, objectss As ArrayList, DemoStart As Integer
End Class
