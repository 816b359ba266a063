' Declares the main form's designer-side part: the constructor builds the controls, Dispose frees
' the component container, and the fields hold an hwinfo monitor, a polling thread with its
' running flag, and arrays of labels, progress bars and checkboxes.
Imports HeatMonCtrl

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'KONSTRUKTOR
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Child components are freed only on an explicit dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed even if freeing a component
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblfan As System.Windows.Forms.Label
    Friend WithEvents ProgressBar17 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar18 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblmaxrpm As System.Windows.Forms.Label
    Friend WithEvents lblcurrpm As System.Windows.Forms.Label

    Private monitor As HeatMonCtrl.hwinfo
    Private _pollThread As System.Threading.Thread
    Private running As Boolean = True

    ''' <summary>
    ''' These arrays are declared without a size, so they stay Nothing until assigned and indexing
    ''' them before that throws.
    ''' </summary>
    Private coreLabels() As Label
    Private tempLabels() As Label
    Private minLabels() As Label
    Private maxLabels() As Label
    Private progress() As ProgressBar

    Private checkplot() As CheckBox

    Private lastRPM As Double = 800
    Private alpha As Double = 0.1
End Class
