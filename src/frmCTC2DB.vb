' Holds the designer-managed part of a Windows Forms window: the controls it hosts, a few fields
' for a database file path, identifiers and a shared DataSet, plus the constructor and disposal.
' The constructor does nothing but run InitializeComponent. Dispose releases the components
' container only on an explicit dispose, and it always finishes with the base Form cleanup.
Imports System.Windows
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Xml.Serialization
Imports System.Math
Imports System.Net.Mail
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.EventArgs
Imports System.Object
Imports System.ComponentModel
Imports System.Resources
Imports Microsoft.SharePoint.Client
Imports MySql.Data.MySqlClient
Imports System.IO.Compression

''' <summary>
''' Formulaire d'import des indicateurs dans la base de donnees
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCTC2DB
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach each control. WithEvents lets methods bind
    ''' to the control's events through Handles clauses.
    ''' </summary>
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdAddFiles As System.Windows.Forms.Button
    Friend WithEvents txtFolderPath As System.Windows.Forms.TextBox
    Friend WithEvents ListFiles As System.Windows.Forms.ListView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdBrowseFolder As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents StartDate1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDate2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboIndicator As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CustomQuery As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdRun As System.Windows.Forms.Button
    Friend WithEvents cmdExcelExport As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmdCopy As System.Windows.Forms.Button
    Friend WithEvents ComboMonthNumber As System.Windows.Forms.ComboBox
    Friend WithEvents Combo_Interval As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Combo_Frequency As System.Windows.Forms.ComboBox
    Friend WithEvents CheckTB As System.Windows.Forms.CheckBox
    Friend WithEvents cmdZip As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboboxCategory As System.Windows.Forms.ComboBox
    Friend WithEvents LabelDesc As System.Windows.Forms.Label
    Friend WithEvents TX_RTT_M65Plus_CD4L200 As System.Windows.Forms.TextBox
    Friend WithEvents BackgroundWorkerAll As System.ComponentModel.BackgroundWorker
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button

    ''' <summary>
    ''' This has no declared type, so it is typed as Object when Option Strict is off. Its value is
    ''' the application folder joined to the database file name: if the folder is C:\App, the result
    ''' is C:\App\DataStore.mdb. The field initializer runs before the constructor body.
    ''' </summary>
    Dim DBPathFileName = My.Application.Info.DirectoryPath + "\" + "DataStore.mdb"
    Dim DBpath2 As String
    Dim FacilitId As String
    ''' <summary>
    ''' This is Nothing until outside code assigns it.
    ''' </summary>
    Public CTCID As String
    ''' <summary>
    ''' Each form instance gets its own DataSet, created before InitializeComponent runs. Because
    ''' the field is Public, any caller holding the form reads and fills that same instance.
    ''' </summary>
    Public DatasetAnalysis As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' components stays Nothing when no designer component needed a container. The
            ' disposing test keeps the finalizer path from touching other managed objects.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
