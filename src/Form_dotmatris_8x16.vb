' Holds the designer-generated half of a Windows Forms window. Its constructor calls
' InitializeComponent, and its Dispose override releases the designer's component container before
' the base Form cleans up. The fields hold the form's buttons, picture box, labels, hex and
' decimal text boxes, menu and tooltip, plus sixteen Integer fields shared by every method of the
' class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_dotmatris_8x16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent is the only call made here; the WithEvents control fields stay Nothing
    ''' until something assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base disposal run even if disposing the container throws.
        Try
            ' Components are disposed only when disposing is True, meaning an explicit Dispose
            ' call rather than finalization; a Nothing container is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach with Handles clauses; eight buttons end in 32 and sixteen
    ''' end in 16.
    ''' </summary>
    Friend WithEvents sekiz32 As System.Windows.Forms.Button
    Friend WithEvents yedi32 As System.Windows.Forms.Button
    Friend WithEvents alti32 As System.Windows.Forms.Button
    Friend WithEvents bes32 As System.Windows.Forms.Button
    Friend WithEvents dort32 As System.Windows.Forms.Button
    Friend WithEvents uc32 As System.Windows.Forms.Button
    Friend WithEvents iki32 As System.Windows.Forms.Button
    Friend WithEvents bir32 As System.Windows.Forms.Button
    Friend WithEvents onalti16 As System.Windows.Forms.Button
    Friend WithEvents onbes16 As System.Windows.Forms.Button
    Friend WithEvents ondort16 As System.Windows.Forms.Button
    Friend WithEvents onuc16 As System.Windows.Forms.Button
    Friend WithEvents oniki16 As System.Windows.Forms.Button
    Friend WithEvents onbir16 As System.Windows.Forms.Button
    Friend WithEvents on16 As System.Windows.Forms.Button
    Friend WithEvents dokuz16 As System.Windows.Forms.Button
    Friend WithEvents sekiz16 As System.Windows.Forms.Button
    Friend WithEvents yedi16 As System.Windows.Forms.Button
    Friend WithEvents alti16 As System.Windows.Forms.Button
    Friend WithEvents bes16 As System.Windows.Forms.Button
    Friend WithEvents dort16 As System.Windows.Forms.Button
    Friend WithEvents uc16 As System.Windows.Forms.Button
    Friend WithEvents iki16 As System.Windows.Forms.Button
    Friend WithEvents bir16 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are two text boxes, one named for hex and one for dec.
    ''' </summary>
    Friend WithEvents TextBox_8x16_hex As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_8x16_dec As System.Windows.Forms.TextBox
    Friend WithEvents butontersle_8x16 As System.Windows.Forms.Button
    Friend WithEvents butonkarart_8x16 As System.Windows.Forms.Button
    Friend WithEvents butontemizle_8x16 As System.Windows.Forms.Button
    Friend WithEvents Button_decimal_kopyala As System.Windows.Forms.Button
    Friend WithEvents Button_hex_kopyala As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BilgiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Class-level Dim fields are Private, so only this class can read or change them.
    ''' </summary>
    Dim sutun1 As Integer = 0
    Dim sutun2 As Integer = 0
    Dim sutun3 As Integer = 0
    Dim sutun4 As Integer = 0
    Dim sutun5 As Integer = 0
    Dim sutun6 As Integer = 0
    Dim sutun7 As Integer = 0
    Dim sutun8 As Integer = 0
    Dim sutun9 As Integer = 0
    Dim sutun10 As Integer = 0
    Dim sutun11 As Integer = 0
    Dim sutun12 As Integer = 0
    Dim sutun13 As Integer = 0
    Dim sutun14 As Integer = 0
    Dim sutun15 As Integer = 0
    ''' <summary>
    ''' There are sixteen sutun fields, one for each of the sixteen buttons ending in 16, and each
    ''' starts at 0 per form instance.
    ''' </summary>
    Dim sutun16 As Integer = 0

End Class
