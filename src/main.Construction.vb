Imports Microsoft.VisualBasic.PowerPacks
Imports System.Resources
Imports System.IO.File

Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Public Values"

    Private M_TPS As Integer = 0
    ''' <summary>
    ''' Gear and lever start nonzero, unlike the other fields.
    ''' </summary>
    Private M_GEAR As Integer = &H20


    Private Lever As Integer = &H80

    Private Brake As Boolean = False
    Private ComStart As Boolean = False
    Private LeverShape As Boolean = False
    Private M_Voltage As Integer = 0


#End Region

    Private ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Public Sub New()
        InitializeComponent()
        ' Mono draws a right-aligned NumericUpDown's number under its spin buttons, and gives the
        ' status strip an 11-point font where Windows has 9.
        If OnMono Then
            AlignNumbersLeft(Me)
            StatusStrip1.Font = New Font(StatusStrip1.Font.FontFamily, 9.0!)
        End If
    End Sub

    Private Sub AlignNumbersLeft(ByVal parent As Control)
        For Each child As Control In parent.Controls
            If TypeOf child Is NumericUpDown Then CType(child, NumericUpDown).TextAlign = HorizontalAlignment.Left
            AlignNumbersLeft(child)
        Next
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose even if disposing the components throws.
        Try
            ' components stays Nothing when the designer adds none, and finalizer calls (disposing
            ' False) skip it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
