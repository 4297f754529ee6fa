' Declares the designer-owned half of the main window: the navigation buttons, one panel per tool,
' and, for each tank shape, dimension text boxes, a measurement combo box, a Calculate button, a
' picture and two sets of result labels. The fields only hold references. The controls are created
' and laid out when the constructor runs InitializeComponent, so code can use them only after that
' call. Disposal releases the component container before handing off to the base form. The class
' also keeps a focused-button field and a constant web address for the website link.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer convention keeps all control creation inside InitializeComponent. Any logic placed
    ''' before that call would find every control field still Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose still runs and releases the form's handle even
        ' if disposing the container throws.
        Try
            ' Only an explicit Dispose call, where disposing is True, touches other managed
            ' objects; on the finalizer path disposing is False and they are skipped. The
            ' container is Nothing unless something assigned it, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same flag is passed on, so the base Form frees its child controls only on the
            ' explicit-dispose path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' The vertical tank has its own diameter, height and liquid height boxes, measurement combo
    ''' and Calculate button, so each shape is entered and computed separately from the others.
    ''' </summary>
    Friend WithEvents btnVertCalculate As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtVertLiquidHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents comboVertMeasurement As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txtVertHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtVertDiameter As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents imgRectTank As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The rectangular results again use twelve labels with the same Cap and Rem split and the same
    ''' six suffixes.
    ''' </summary>
    Friend WithEvents lblRectRemBBL As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectRemGus As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectRemGuk As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectCapBBL As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectCapGus As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectCapGuk As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectRemCuft As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectRemMeter As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectRemLitre As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectCapCuft As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectCapMeter As VolumeCalculator.FadeLabel
    Friend WithEvents lblRectCapLitre As VolumeCalculator.FadeLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' The rectangular tank takes four inputs (length, width, height and liquid height), one more
    ''' than the cylinders, because a box needs two plan dimensions where a cylinder uses one
    ''' diameter.
    ''' </summary>
    Friend WithEvents btnRectCalculate As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtRectLiquidHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents comboRectMeasurement As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtRectWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtRectLength As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtRectHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' The conversion tool takes one volume as text, with from and to list boxes whose
    ''' SelectedIndex is -1 until something is picked. Its result is shown as a value label plus a
    ''' separate unit-type label.
    ''' </summary>
    Friend WithEvents txtInputVolume As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblConvertResultType As System.Windows.Forms.Label
    Friend WithEvents lblConvertResult As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents lstConvertTo As System.Windows.Forms.ListBox
    Friend WithEvents lstConvertFrom As System.Windows.Forms.ListBox
    Friend WithEvents btnConvertCalculate As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    ''' <summary>
    ''' The about items are a LinkLabel for the website plus pictures and text labels.
    ''' linkAboutVisitWebsite is declared as a plain Label, not a LinkLabel.
    ''' </summary>
    Friend WithEvents linkWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents linkAboutVisitWebsite As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As PictureBox

    ''' <summary>
    ''' Declaring a field with Dim at class level makes it Private. It stays Nothing until code
    ''' assigns a button to it.
    ''' </summary>
    Dim ButtonWithFocus As Button

    ''' <summary>
    ''' As a Const the address is fixed at compile time. Its query string carries campaign
    ''' parameters that mark this desktop application as the source of the visit.
    ''' </summary>
    Private Const WebsiteLink As String = "http://www.tankvendor.example/?utm_source=VolumeCalculatorApplication&utm_medium=WindowsApplication&utm_campaign=VolumeCalculator"

End Class
