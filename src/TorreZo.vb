' Declares the fields behind a Windows Forms window: a long run of WithEvents controls, then a
' block of constants and public fields for the rest of the class. Most channel controls come in
' sets of four that share a number suffix: a chase CheckBox, a TrackBar slider, a level
' NumericUpDown and a DMX channel NumericUpDown. Because the class is Partial, these fields and
' constants merge at compile time with every other Partial TorreZo declaration and behave as one
' class. WithEvents lets methods in any part attach to these controls with Handles clauses.
Imports System.IO
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class TorreZo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as IContainer but never assigned here, so it stays Nothing until some other code in
    ''' the class creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Unlike most suffixes in this block, 12 has only the DMX channel spinner declared, with no
    ''' matching chase, slide or lev control.
    ''' </summary>
    Friend WithEvents dmxch12 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' GroupBox numbers do not follow the channel suffixes: GroupBox1 is declared beside the
    ''' controls numbered 4, and GroupBox11 beside those numbered 15.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chase4 As System.Windows.Forms.CheckBox
    Friend WithEvents slide4 As System.Windows.Forms.TrackBar
    Friend WithEvents lev4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents chase15 As System.Windows.Forms.CheckBox
    Friend WithEvents slide15 As System.Windows.Forms.TrackBar
    Friend WithEvents lev15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chase7 As System.Windows.Forms.CheckBox
    Friend WithEvents slide7 As System.Windows.Forms.TrackBar
    Friend WithEvents lev7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents chase11 As System.Windows.Forms.CheckBox
    Friend WithEvents slide11 As System.Windows.Forms.TrackBar
    Friend WithEvents lev11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chase3 As System.Windows.Forms.CheckBox
    Friend WithEvents slide3 As System.Windows.Forms.TrackBar
    Friend WithEvents lev3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents chase14 As System.Windows.Forms.CheckBox
    Friend WithEvents slide14 As System.Windows.Forms.TrackBar
    Friend WithEvents lev14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chase6 As System.Windows.Forms.CheckBox
    Friend WithEvents slide6 As System.Windows.Forms.TrackBar
    Friend WithEvents lev6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents chase13 As System.Windows.Forms.CheckBox
    Friend WithEvents slide13 As System.Windows.Forms.TrackBar
    Friend WithEvents lev13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents chase10 As System.Windows.Forms.CheckBox
    Friend WithEvents slide10 As System.Windows.Forms.TrackBar
    Friend WithEvents lev10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents chase5 As System.Windows.Forms.CheckBox
    Friend WithEvents slide5 As System.Windows.Forms.TrackBar
    Friend WithEvents lev5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Label57 and Label58 sit inside the set for suffix 9, the only set here that declares labels.
    ''' </summary>
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents chase9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents slide9 As System.Windows.Forms.TrackBar
    Friend WithEvents lev9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents dmxch9 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The ChEn check boxes declared under BoxChannels carry suffixes 11 and 14 through 26, so
    ''' lookups that build a name from a number must skip 12 and 13.
    ''' </summary>
    Friend WithEvents BoxChannels As System.Windows.Forms.GroupBox
    Friend WithEvents ChEn26 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn11 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn22 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn25 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn18 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn24 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn14 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn23 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn21 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn20 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn19 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn17 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn16 As System.Windows.Forms.CheckBox
    Friend WithEvents ChEn15 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Within one parent container, WinForms unchecks the other RadioButtons when one is checked,
    ''' so these quick options are mutually exclusive only if they share a container.
    ''' </summary>
    Friend WithEvents pix1quick1 As System.Windows.Forms.RadioButton
    Friend WithEvents pix2quick5 As System.Windows.Forms.RadioButton
    Friend WithEvents pix1quick5 As System.Windows.Forms.RadioButton
    Friend WithEvents ButWritePixelASettings As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents butBotFillL As System.Windows.Forms.Button
    Friend WithEvents butTopFillL As System.Windows.Forms.Button
    Friend WithEvents butBotFillR As System.Windows.Forms.Button
    Friend WithEvents butTopFillR As System.Windows.Forms.Button
    Friend WithEvents butResetChans As System.Windows.Forms.Button
    Friend WithEvents boxGlobEn As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The field name is spelled chkGlebEn, and any Handles clause or code reference must use that
    ''' exact spelling.
    ''' </summary>
    Friend WithEvents chkGlebEn As System.Windows.Forms.CheckBox
    Friend WithEvents GlobEnDMX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents butClrIDs As System.Windows.Forms.Button
    Friend WithEvents butMemTest As System.Windows.Forms.Button
    Friend WithEvents butTestIDs As System.Windows.Forms.Button
    Friend WithEvents butSetID0 As System.Windows.Forms.Button
    Friend WithEvents chkDemoMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkDefMasks As System.Windows.Forms.CheckBox
    Friend WithEvents butSetIDmask As System.Windows.Forms.Button
    Friend WithEvents boxS3DMXio As System.Windows.Forms.GroupBox
    Friend WithEvents DMXtopCh As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents DMXbotCh As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents DMXterm As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' radS2pack and radS3pack are a two-way choice only while they share a parent container.
    ''' </summary>
    Friend WithEvents radS2pack As System.Windows.Forms.RadioButton
    Friend WithEvents radS3pack As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Private constants are fixed at compile time, so changing one means rebuilding. They are
    ''' visible in every Partial part of TorreZo and nowhere outside the class.
    ''' </summary>
    Private Const FULL_RESELLER_VERSION As Integer = 0
    ''' <summary>
    ''' Both names have no directory part, so System.IO resolves them against the process's current
    ''' working directory rather than the executable's folder.
    ''' </summary>
    Private Const ID_FILE_NAME As String = "rc4m.idf"
    Private Const ID_HASH_NAME As String = "rc4m.idh"
    ''' <summary>
    ''' 2457 is above the Byte maximum of 255, so CByte(PUBLIC_ID) would throw OverflowException,
    ''' but it fits in UShort or any wider integer type.
    ''' </summary>
    Private Const PUBLIC_ID As Integer = 2457
    Private Const FirstTimeTitle As String = "IMPORTANT: RC4Magic Series 2 and Series 3 Private System IDs"
    ''' <summary>
    ''' The whole message is a constant expression, so its concatenations and vbCrLf breaks are
    ''' evaluated at compile time. Double vbCrLf pairs leave a blank line between paragraphs, and
    ''' the four-space indents mark lines that continue item A.
    ''' </summary>
    Private Const FirstTimeMessage As String = "When using TorreZo for the first time, you must either:" & vbCrLf & vbCrLf &
        "A.  Read your BRANODOR Private System IDs from an RC4Magic Series 2 or" & vbCrLf &
        "    Series 3 device.  This communication is done using the" & vbCrLf &
        "    Public ID (999).  After reading your IDs they are saved in" & vbCrLf &
        "    your system. To work with a different set of IDs, use the" & vbCrLf &
        "    Public ID to read a device from a different system." & vbCrLf & vbCrLf &
        "B.  Load an encrypted BRANODOR System ID file provided by BRANODOR Wireless." & vbCrLf & vbCrLf &
        "After successfully establishing your BRANODOR Private System IDs, you can" & vbCrLf &
        "write them to RC4Magic Series 2/3 devices, overwriting previous IDs." & vbCrLf &
        "When programming a blank device, an encrypted BRANODOR System ID file" & vbCrLf &
        "is required, and you must connect using the Public ID (999)." & vbCrLf & vbCrLf &
        "You cannot access IDs if you do not have a working RC4Magic" & vbCrLf &
        "device that uses them, or an encrypted System ID file." & vbCrLf & vbCrLf &
        "Refer to your RC4Magic User Manual for how to select the Public ID" & vbCrLf &
        " on your devices. If you are using a DMXio, it must also" & vbCrLf &
        " be in receive mode. After reading your IDs you should set" & vbCrLf &
        " the device back to one of your private IDs." & vbCrLf & vbCrLf &
        "This message appears the first time you run this program, or when" & vbCrLf &
        "saved IDs are not valid or do not exist."
    ''' <summary>
    ''' A Byte field starts at 0, which equals CHASE_OFF, so a new form begins with chasing off
    ''' until something assigns another mode.
    ''' </summary>
    Public ChaseMode As Byte
    ''' <summary>
    ''' The four chase modes are consecutive values 0 to 3; because they are Private while ChaseMode
    ''' is Public, code outside the class must assign ChaseMode with raw numbers in that range.
    ''' </summary>
    Private Const CHASE_OFF As Byte = 0
    Private Const CHASE_FADEUP As Byte = 1
    Private Const CHASE_FADEDWN As Byte = 2
    Private Const CHASE_NEXTCHAN As Byte = 3
    ''' <summary>
    ''' DimPatch defaults to 0 and LastPort to Nothing, so code reading LastPort before it is set
    ''' must handle Nothing rather than an empty string.
    ''' </summary>
    Public DimPatch As Integer
    Public LastPort As String
    ''' <summary>
    ''' Visual Basic checks integer overflow by default, so Integer arithmetic that multiplies a
    ''' large value by HASH_MULT can throw OverflowException unless the operands are widened first,
    ''' for example to Long.
    ''' </summary>
    Private Const HASH_MULT As Integer = 27111
    Private Const HASH_ADD As Integer = 12288
    ''' <summary>
    ''' This value is beyond the Integer range, so the L suffix and the Long type are required for
    ''' it to compile.
    ''' </summary>
    Private Const HASH_XOR As Long = 6806138172338854886L
    ''' <summary>
    ''' The three address constants are plain Integers, so they need an explicit conversion to fit
    ''' into Byte fields under Option Strict.
    ''' </summary>
    Private Const HASH_ADDR0 As Integer = 90
    Private Const HASH_ADDR1 As Integer = 72
    Private Const HASH_ADDR2 As Integer = 101
    ''' <summary>
    ''' The three packet constants are Integers and widen to Long or Double without a cast.
    ''' </summary>
    Private Const DMX_44_PACKETS As Integer = 17039
    Private Const DMX_20_PACKETS As Integer = 37491
    Private Const DMX_30_PACKETS As Integer = 24500
    ''' <summary>
    ''' UShort times UShort stays UShort and is overflow-checked, while UShort times Integer
    ''' promotes to Integer; with a value of 1, x * CHASE_MULT returns x unchanged, e.g. 40 * 1 =
    ''' 40.
    ''' </summary>
    Private Const CHASE_MULT As UShort = 1
End Class
