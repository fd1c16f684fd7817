<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class TDUltraTree
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraTreeNode1 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim UltraTreeNode2 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim UltraTreeNode3 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim UltraTreeNode4 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim UltraTreeNode5 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Dim UltraTreeNode6 As Infragistics.Win.UltraWinTree.UltraTreeNode = New Infragistics.Win.UltraWinTree.UltraTreeNode
        Me.UTTariffData = New Infragistics.Win.UltraWinTree.UltraTree
        CType(Me.UTTariffData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UTTariffData
        '
        Me.UTTariffData.AllowDrop = True
        Me.UTTariffData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UTTariffData.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.UTTariffData.Location = New System.Drawing.Point(0, 0)
        Me.UTTariffData.Name = "UTTariffData"
        Me.UTTariffData.NodeConnectorColor = System.Drawing.SystemColors.ControlDark
        UltraTreeNode2.Tag = "Time Band List"
        UltraTreeNode2.Text = "Time Band List"
        UltraTreeNode3.Tag = "Unit Band List"
        UltraTreeNode3.Text = "Unit Band List"
        UltraTreeNode4.Tag = "Tariff List"
        UltraTreeNode4.Text = "Tariff List"
        UltraTreeNode5.Tag = "Bundle List"
        UltraTreeNode5.Text = "Bundle List"
        UltraTreeNode6.Tag = "Tariff Plan List"
        UltraTreeNode6.Text = "Tariff Plan List"
        UltraTreeNode1.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {UltraTreeNode2, UltraTreeNode3, UltraTreeNode4, UltraTreeNode5, UltraTreeNode6})
        UltraTreeNode1.Tag = "Tariff Data"
        UltraTreeNode1.Text = "Tariff Data"
        Me.UTTariffData.Nodes.AddRange(New Infragistics.Win.UltraWinTree.UltraTreeNode() {UltraTreeNode1})
        Me.UTTariffData.Scrollable = Infragistics.Win.UltraWinTree.Scrollbar.Never
        Me.UTTariffData.Size = New System.Drawing.Size(399, 505)
        Me.UTTariffData.TabIndex = 0
        '
        'TDUltraTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(399, 505)
        Me.Controls.Add(Me.UTTariffData)
        Me.Name = "TDUltraTree"
        Me.Text = "Tariff Data"
        CType(Me.UTTariffData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UTTariffData As Infragistics.Win.UltraWinTree.UltraTree
End Class
