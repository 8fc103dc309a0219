' Declares the controls, data components and grid columns of a Windows Forms form that shows
' documents, plus two per-instance fields. The constructor calls InitializeComponent, and Dispose
' releases the components container before the base form cleans up.
Imports System.Data.SqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Documenti
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Codice_IBANTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_BICTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' The typed dataset, binding source, table adapter and adapter manager are WithEvents fields,
    ''' so handlers declared with Handles clauses can attach to their events.
    ''' </summary>
    Friend WithEvents BaseDataSet As WindowApplication1.BaseDataSet
    Friend WithEvents DocumentiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DocumentiTableAdapter As WindowApplication1.BaseDataSetTableAdapters.DocumentiTableAdapter
    Friend WithEvents TableAdapterManager As WindowApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RagioneSocialeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatoDocumentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' NumeroIniziale is an instance field, so it starts at 0 for every newly opened form.
    ''' </summary>
    Dim NumeroIniziale As Integer
    ''' <summary>
    ''' Field initializers run when each form is constructed, before InitializeComponent, so every
    ''' open form gets its own DivImposte.
    ''' </summary>
    Dim ImposteList As New DivImposte()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only when disposing is True, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
