<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptContainers
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RfidWarehouseDataSet1 = New AssetTrac_Reporting.RFIDWarehouseDataSet()
        Me.CurrentTagLocationTableAdapter = New AssetTrac_Reporting.RFIDWarehouseDataSetTableAdapters.CurrentTagLocationTableAdapter()
        CType(Me.RfidWarehouseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RfidWarehouseDataSet1
        '
        Me.RfidWarehouseDataSet1.DataSetName = "RFIDWarehouseDataSet"
        '
        'CurrentTagLocationTableAdapter
        '
        Me.CurrentTagLocationTableAdapter.ClearBeforeFill = True
        '
        'rptContainers
        '
        Me.DataMember = "CurrentTagLocation"
        Me.DataSource = Me.RfidWarehouseDataSet1
        CType(Me.RfidWarehouseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents RfidWarehouseDataSet1 As AssetTrac_Reporting.RFIDWarehouseDataSet
    Friend WithEvents CurrentTagLocationTableAdapter As AssetTrac_Reporting.RFIDWarehouseDataSetTableAdapters.CurrentTagLocationTableAdapter
End Class
