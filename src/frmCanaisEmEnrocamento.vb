' Holds the designer-managed part of a Windows Forms form. The constructor builds the controls
' through InitializeComponent, and Dispose releases the designer's component container before the
' base form. The fields keep the controls plus the numeric state, error flags and Excel interop
' objects that the form's routines share. Field initialisers run before the constructor body, so
' the Excel application already exists when the controls are built.
Imports System.Windows.Forms.DataVisualization
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmCanaisEmEnrocamento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initialisers, including the Excel application, run before this body, so creating the
    ''' form starts Excel before any control exists.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if releasing the components throws.
        Try
            ' When disposing is False the call comes from finalisation, so the managed container
            ' is left alone; components stays Nothing if the designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigida pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls; assigning a different control to a
    ''' field moves the handlers with it.
    ''' </summary>
    Friend WithEvents txtd0Adotado As System.Windows.Forms.TextBox
    Friend WithEvents lblD0Resp As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblVelocidadeEscoamento As System.Windows.Forms.Label
    Friend WithEvents lblVelocidadeEscoamentoResp As System.Windows.Forms.Label
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblEenroc2Resp As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

#Region "Declaração de Variaveis do Form"

#Region "Variaveis instanciadas para subrotinas"

    Private existeErro As Boolean
    Private erroDeclividade As Boolean
    ''' <summary>
    ''' Starts at 1800, while the other numeric fields start at zero until assigned.
    ''' </summary>
    Private limiteColuna As Double = 1800
    Private tipoSecao As String = Nothing
    Private erroTab As Boolean

    Private vazaoProjeto As Double
    Private baseMenor As Double
    Private inclinacaoLateral As Double
    Private declividade As Double
    Private densidadeMedia As Double
    Private fatorCorrecao As Double
    Private Cu As Double
    Private intensidadeTurbulencia As Double
    Private areaMolhada As Double
    Private velocidadeEscoamento As Double

    ''' <summary>
    ''' Created with the form, so each form instance owns its own Excel application; the workbook,
    ''' sheet and range below start as Nothing and must be set before use.
    ''' </summary>
    Dim xl As Excel.Application = New Excel.ApplicationClass
    Dim xlw As Excel.Workbook = Nothing
    Dim xsheet As Excel.Worksheet = Nothing
    Dim xrange As Excel.Range = Nothing

    Private d50_1 As Double
    Private d50_2 As Double
    Private d50Abt As Double
    Private d50Adotado As Double
    Private d0Adotado As Double
    Private d100Adotado As Double

    Private d100 As Double
    Private d0 As Double

    Private PreviousTab As Int16

    Private qEsp As Double
    Private qdesign As Double
    Private profNormal As Double
    Private Ct As Double
    Private Vb As Double
    Private U As Double
    Private bSuperficial As Double
    Private eEnrocamento As Double
    Private eEnrocamento2 As Double

    Private manning_1 As Double
    Private manning_2 As Double
    Private manningAbt As Double
    Private manningHelp As Integer


#End Region

#End Region

End Class
