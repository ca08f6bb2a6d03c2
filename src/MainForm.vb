' Declares the main form's controls, its dispose logic and the per-instance state that its event
' handlers share. The constructor runs InitializeComponent first, so the WithEvents control fields
' are set before any handler can read them. The plain fields keep their default values until code
' assigns them.
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base class still tears down the window even if disposing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose call; when disposing is False,
            ' managed objects must not be touched, and the Nothing check covers a container that
            ' was never created.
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
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves the bound handlers over to it.
    ''' </summary>
    Friend WithEvents Topl As System.Windows.Forms.Button
    Friend WithEvents Bottoml As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Change As System.Windows.Forms.Button
    Friend WithEvents ClearList As System.Windows.Forms.Button
    Friend WithEvents SelectedDelete As System.Windows.Forms.RadioButton
    Friend WithEvents AllDelete As System.Windows.Forms.RadioButton
    Friend WithEvents Labelcount As System.Windows.Forms.Label
    Friend WithEvents LabelIndex As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents PnlInpt As System.Windows.Forms.GroupBox
    Friend WithEvents pli2 As System.Windows.Forms.TextBox
    Friend WithEvents pli1 As System.Windows.Forms.TextBox
    Friend WithEvents testing2 As System.Windows.Forms.GroupBox
    Friend WithEvents tb21 As System.Windows.Forms.TextBox
    Friend WithEvents tb23 As System.Windows.Forms.TextBox
    Friend WithEvents tb22 As System.Windows.Forms.TextBox
    Friend WithEvents tb24 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents removeLight As System.Windows.Forms.Button
    Friend WithEvents addLight As System.Windows.Forms.Button
    Friend WithEvents SaveSessionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Jonse2ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SFDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OFDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents testing1 As System.Windows.Forms.GroupBox
    Friend WithEvents tb11 As System.Windows.Forms.TextBox
    Friend WithEvents tb13 As System.Windows.Forms.TextBox
    Friend WithEvents tb12 As System.Windows.Forms.TextBox
    Friend WithEvents tb14 As System.Windows.Forms.TextBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Class-level Dim fields are Private to this form and start at 0, so every numeric state value
    ''' below begins at zero for each new form instance.
    ''' </summary>
    Dim sum, spread As Double
    Dim pulse2Sign, waveType, px, py As Integer
    Dim d_r As Integer
    Dim d_i As Integer
    Dim playState As Integer
    Dim pressState As Integer
    Dim fourierShown As Integer
    Dim editState As Integer
    Dim raise_Err As Integer
    Dim precision As Integer
    Dim lightNumber As Integer
    ''' <summary>
    ''' Each form instance gets its own lam1 and lam2, both built with zero arguments when the
    ''' instance is constructed, before the constructor body runs.
    ''' </summary>
    Dim lam1 As New Complex(0, 0)
    Dim lam2 As New Complex(0, 0)

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
