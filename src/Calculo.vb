' Holds the designer-generated part of a Windows Forms user control: the child controls it
' declares, its constructor and its disposal. The constructor builds a resource manager for the
' control's own type before calling InitializeComponent. Dispose releases the designer's component
' container and then hands off to the base UserControl.
Option Strict Off
Imports System.Windows.Forms

Imports System.Globalization
Imports System.Windows.Forms.MessageBox
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Calculo
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents cboUnPotencia As System.Windows.Forms.ComboBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The four numeric up-down controls are each paired with a label declared right after it.
    ''' </summary>
    Friend WithEvents nudVazao_10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents nudVazao_20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents nudVazao_30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents nudVazao_40 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts as an empty string instead of Nothing, so string comparisons work before any file is
    ''' chosen.
    ''' </summary>
    Dim NomeArq As String = String.Empty                'Nome do arquivo do sistema para salvar e comparar a lista de produtos
    Private objCulture As CultureInfo                                               'Variável para definir o padrão de separador decimal
    Private component_resource_manager As System.ComponentModel.ComponentResourceManager   'Variável que carrega o Resouce Manager

    Public Sub New()
        ' Set before InitializeComponent runs, so the field already holds a value during
        ' initialization.
        component_resource_manager = New System.ComponentModel.ComponentResourceManager(Me.GetType())
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects are
            ' left alone; components stays Nothing if the designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
