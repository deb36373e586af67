' Declares the form's designer-held controls, public report settings and private editing state,
' and disposes the component container along with the form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMDIpää
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboLaskutusperuste As System.Windows.Forms.ComboBox
    Friend WithEvents btnHyvitys As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Public fields rather than properties, so callers set these report parameters directly with
    ''' no checks in this class.
    ''' </summary>
    Public ReportStyle As Integer
    Public BatchNum As Single
    Public Startdate As Date
    Public EndDate As Date
    Public RecipeName As String
    Public productType As String
    Public stationName As String
    Public projectName As String
    Public pdfRender As Boolean

    ''' <summary>
    ''' Starts as False, while strAlkuperMäärä starts as Nothing.
    ''' </summary>
    Private blnOsaSolumuokattu As Boolean = False
    Private strAlkuperMäärä As String
    Private toolTip1 As New ToolTip()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the designer created none; skipping it when disposing
            ' is False leaves managed objects untouched on the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, so the base form is disposed even if disposing a component throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
