Imports MicroFour.StrataFrame.UI.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits MicroFour.StrataFrame.UI.Windows.Forms.StandardForm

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
        Me.components = New System.ComponentModel.Container
        Dim ComboBoxSettings1 As MicroFour.StrataFrame.UI.ListPopulationSettings
        Dim MultiColumnItem1 As MicroFour.StrataFrame.UI.Windows.Forms.MultiColumnItem = New MicroFour.StrataFrame.UI.Windows.Forms.MultiColumnItem
        Dim MultiColumnItem2 As MicroFour.StrataFrame.UI.Windows.Forms.MultiColumnItem = New MicroFour.StrataFrame.UI.Windows.Forms.MultiColumnItem
        Dim MultiColumnItem3 As MicroFour.StrataFrame.UI.Windows.Forms.MultiColumnItem = New MicroFour.StrataFrame.UI.Windows.Forms.MultiColumnItem
        ComboBoxSettings1 = New MicroFour.StrataFrame.UI.ListPopulationSettings
        Me.GradientFormHeader1 = New MicroFour.StrataFrame.UI.Windows.Forms.GradientFormHeader(Me.components)
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.ComboBox1 = New MicroFour.StrataFrame.UI.Windows.Forms.ComboBox
        Me.CustomersBO1 = New ComboTesting.CustomersBO(Me.components)
        Me.MaintenanceFormToolStrip1 = New MicroFour.StrataFrame.UI.Windows.Forms.MaintenanceFormToolStrip
        Me.Button1 = New MicroFour.StrataFrame.UI.Windows.Forms.Button
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GradientFormHeader1
        '
        Me.GradientFormHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GradientFormHeader1.Location = New System.Drawing.Point(0, 0)
        Me.GradientFormHeader1.Name = "GradientFormHeader1"
        Me.GradientFormHeader1.ParentContainer = Me
        Me.GradientFormHeader1.PropertyToLocalize = "Title"
        Me.GradientFormHeader1.Size = New System.Drawing.Size(575, 60)
        Me.GradientFormHeader1.TabIndex = 0
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Button1)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.ComboBox1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(575, 431)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 60)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(575, 456)
        Me.ToolStripContainer1.TabIndex = 1
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.MaintenanceFormToolStrip1)
        '
        'ComboBox1
        '
        Me.ComboBox1.BusinessObjectEvaluated = True
        MultiColumnItem1.Name = ""
        MultiColumnItem1.Width = 150
        MultiColumnItem2.Name = ""
        MultiColumnItem2.Width = 100
        MultiColumnItem3.Name = ""
        MultiColumnItem3.Width = 250
        Me.ComboBox1.Columns.AddRange(New MicroFour.StrataFrame.UI.Windows.Forms.MultiColumnItem() {MultiColumnItem1, MultiColumnItem2, MultiColumnItem3})
        Me.ComboBox1.DropDownWidth = 500
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(100, 75)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.ParentContainer = Me
        ComboBoxSettings1.BusinessObjectType = "ComboTesting.CustomersBO"
        ComboBoxSettings1.DisplayFieldNames.AddRange(New String() {"cust_LastName", "cust_FirstName", "cust_City", "cust_Country"})
        ComboBoxSettings1.DropDownFormatString = "{0}, {1}|{2}|{3}"
        ComboBoxSettings1.FormatString = "{0}, {1}"
        ComboBoxSettings1.MethodToExecute = "FillTop100;"
        ComboBoxSettings1.ValueMember = "cust_pk"
        Me.ComboBox1.PopulationDataSourceSettings = ComboBoxSettings1
        Me.ComboBox1.PopulationType = MicroFour.StrataFrame.UI.ListPopulationType.BusinessObject
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.UseMultiColumns = True
        '
        'CustomersBO1
        '
        Me.CustomersBO1.ParentContainer = Me
        Me.CustomersBO1.SynchronizingObject = Me
        '
        'MaintenanceFormToolStrip1
        '
        Me.MaintenanceFormToolStrip1.AllowMerge = False
        Me.MaintenanceFormToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MaintenanceFormToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MaintenanceFormToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MaintenanceFormToolStrip1.Name = "MaintenanceFormToolStrip1"
        Me.MaintenanceFormToolStrip1.ParentContainer = Me
        Me.MaintenanceFormToolStrip1.Size = New System.Drawing.Size(575, 25)
        Me.MaintenanceFormToolStrip1.Stretch = True
        Me.MaintenanceFormToolStrip1.TabIndex = 0
        Me.MaintenanceFormToolStrip1.Text = "MaintenanceFormToolStrip1"
        Me.MaintenanceFormToolStrip1.UseAlternateThemeColors = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(242, 75)
        Me.Button1.Name = "Button1"
        Me.Button1.ParentContainer = Me
        Me.Button1.Size = New System.Drawing.Size(145, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Toggle Enabled"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 516)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.GradientFormHeader1)
        Me.Name = "Form1"
        Me.PrimaryBusinessObject = Me.CustomersBO1
        Me.Text = "Form1"
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GradientFormHeader1 As MicroFour.StrataFrame.UI.Windows.Forms.GradientFormHeader
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents MaintenanceFormToolStrip1 As MicroFour.StrataFrame.UI.Windows.Forms.MaintenanceFormToolStrip
    Friend WithEvents ComboBox1 As MicroFour.StrataFrame.UI.Windows.Forms.ComboBox
    Friend WithEvents CustomersBO1 As ComboTesting.CustomersBO
    Friend WithEvents Button1 As MicroFour.StrataFrame.UI.Windows.Forms.Button

End Class
