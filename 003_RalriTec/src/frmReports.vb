' Designer-generated partial form that declares the controls and data components of a
' report-parameter screen. It holds a check box panel, three radio groups that each have a heading
' label and three options, and list boxes for client and matter extra detail fields, each declared
' beside a typed dataset, a BindingSource and a table adapter. It also declares from/to pairs of
' client lookups, currency boxes, nominal lookups and date boxes, plus a sort option. A private
' clsReportParameters field sits alongside the controls. Dispose releases the designer's component
' container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents declarations let other parts of this partial class handle these controls'
    ''' events with Handles clauses.
    ''' </summary>
    Friend WithEvents pnlCheck3 As System.Windows.Forms.Panel
    Friend WithEvents chkCheck3 As System.Windows.Forms.CheckBox
    Friend WithEvents pnlRad1 As System.Windows.Forms.Panel
    Friend WithEvents Rad1Caption2 As System.Windows.Forms.RadioButton
    Friend WithEvents lblRad1Heading As System.Windows.Forms.Label
    Friend WithEvents Rad1Caption1 As System.Windows.Forms.RadioButton
    Friend WithEvents Rad1Caption3 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlRad2 As System.Windows.Forms.Panel
    Friend WithEvents Rad2Caption3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rad2Caption2 As System.Windows.Forms.RadioButton
    Friend WithEvents lblRad2Heading As System.Windows.Forms.Label
    Friend WithEvents Rad2Caption1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlRad3 As System.Windows.Forms.Panel
    Friend WithEvents Rad3Caption3 As System.Windows.Forms.RadioButton
    Friend WithEvents Rad3Caption2 As System.Windows.Forms.RadioButton
    Friend WithEvents lblRad3Heading As System.Windows.Forms.Label
    Friend WithEvents Rad3Caption1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlClientExtraDetails As System.Windows.Forms.Panel
    Friend WithEvents lstClientExtraDetailFields As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsClentExtraDetailFields As RalriTec.dsClentExtraDetailFields
    Friend WithEvents CLIENTEXTRADETAILFIELDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLIENTEXTRADETAILFIELDSTableAdapter As RalriTec.dsClentExtraDetailFieldsTableAdapters.CLIENTEXTRADETAILFIELDSTableAdapter
    Friend WithEvents pnlMatterExtraDetails As System.Windows.Forms.Panel
    Friend WithEvents lstMatterExtraDetailFields As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DsMatterExtraDetails2 As RalriTec.dsMatterExtraDetails2
    Friend WithEvents MATTEREXTRADETAILFIELDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MATTEREXTRADETAILFIELDSTableAdapter As RalriTec.dsMatterExtraDetails2TableAdapters.MATTEREXTRADETAILFIELDSTableAdapter
    Friend WithEvents ctlToClient As RalriTec.ctlLookupClient
    Friend WithEvents ctlFromClient As RalriTec.ctlLookupClient
    Friend WithEvents curFromAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents curToAmount As RalriTec.ctlCurrencyBox
    Friend WithEvents pnlNominalRange As System.Windows.Forms.Panel
    Friend WithEvents lupToNominal As RalriTec.ctlLookup
    Friend WithEvents lblToNominalCaption As System.Windows.Forms.Label
    Friend WithEvents lupFromNominal As RalriTec.ctlLookup
    Friend WithEvents lblFromNominalCaption As System.Windows.Forms.Label
    Friend WithEvents dteNToDate As RalriTec.datebox
    Friend WithEvents dteNFromDate As RalriTec.datebox
    Friend WithEvents radSortby3 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' This field is not WithEvents, so Handles clauses cannot target it, and nothing in this part
    ''' assigns it.
    ''' </summary>
    Private objReportParameters As clsReportParameters

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, and managed objects must not
        ' be touched. The Nothing check covers a form whose designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in both cases, so its own handles are released even during
        ' finalization.
        MyBase.Dispose(disposing)
    End Sub

End Class
