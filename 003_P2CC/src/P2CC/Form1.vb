' Declares the main form's fields: private and public strings and integers, plus designer-managed
' text boxes, two NumericUpDown inputs and two panels.
Namespace P2CC
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class-level Dim makes these fields private to the form, unlike the Public strings below that
    ''' other classes can read and set.
    ''' </summary>
    Dim UnlimitedMsgBox As String
    Dim FirstTimeCheckSP As Integer
    Dim SPtop As Integer
    Dim SPleft As Integer


    Dim searchString As String

    'this where all widgets names will be stored in.
    Public Enemy As String
    Public DEenemy As String

    Public Gate As String
    Public Treasure As String

    Dim GateCode As String
    Dim NewGate As String
    Dim treasurename As String

    Public CaveMusicName As String

    'These will be the main strings of text for when importing to caveinfo.txt

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events, and Friend exposes them
    ''' throughout the assembly.
    ''' </summary>
    Friend WithEvents txt_lightfile As TextBox
    Friend WithEvents txt_skybox As TextBox
    Friend WithEvents txt_roomcount As TextBox
    Friend WithEvents txt_deadendcount As TextBox
    ''' <summary>
    ''' Despite the txt prefix, this is a NumericUpDown, so its input is read through the Decimal
    ''' Value property rather than Text.
    ''' </summary>
    Friend WithEvents txt_ratio As NumericUpDown
    Friend WithEvents txt_lightindex As TextBox
    Friend WithEvents txt_musicname As TextBox
    Friend WithEvents txt_musicindex As TextBox
    Friend WithEvents txt_musictype As TextBox
    ''' <summary>
    ''' Like txt_ratio, this is a NumericUpDown, not a TextBox.
    ''' </summary>
    Friend WithEvents txt_waterwraithtimer As NumericUpDown
    Friend WithEvents txt_skyboxindex As TextBox
    Friend WithEvents pnl_Title As Panel
    Friend WithEvents Panel6 As Panel
End Class
End Namespace
