' Designer-side declaration of a Windows Forms window. The constructor builds the controls, and
' Dispose releases the component container before the base form. Fields hold the controls and
' plain values that persist for the form's lifetime.
Imports System.Drawing.Printing
Imports CloudToolkitN6
Imports System.Windows.Forms.ToolStripStatusLabel
Imports System.IO.File
Imports System.Windows.Forms.Application
Imports System.Windows.Forms.DialogResult
Imports System.Object

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmPrintBill
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first so the controls exist before the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the container throws.
        Try
            ' When disposing is False, managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents CmbPeriodicity As System.Windows.Forms.ComboBox
    Friend WithEvents PrintMultiBill As System.Drawing.Printing.PrintDocument
    Friend WithEvents LblCompany As System.Windows.Forms.Label
    Friend WithEvents TblSocieteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSocieteTableAdapter As Global.PrintBill.PrintBillDataSetTableAdapters.TblSocieteTableAdapter
    Friend WithEvents LblDateTime As System.Windows.Forms.Label
    Friend WithEvents CmdClients As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmbClient As System.Windows.Forms.ComboBox
    Friend WithEvents TblClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblClientTableAdapter As Global.PrintBill.PrintBillDataSetTableAdapters.TblClientTableAdapter
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblInterface As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Byte fields start at 0 and only hold 0 to 255.
    ''' </summary>
    Dim Monnaie As Byte
    Dim Py As Byte
    Dim DCI As Byte
    Dim StrDec As String = Nothing
    Dim str_Mnt As String = Nothing
    Dim str_total As String = Nothing
    ''' <summary>
    ''' strInsert is a Boolean despite its prefix, and it starts True.
    ''' </summary>
    Dim strInsert As Boolean = True
    Dim strBank As String = Nothing

    Dim Flash_Phase As Integer
    Dim Flash_Count As Integer
End Class
