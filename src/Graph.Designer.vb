<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Graph
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Graph))
        Me.ZG_Level = New ZedGraph.ZedGraphControl
        Me.Slide_XAxisMin = New System.Windows.Forms.TrackBar
        Me.Slide_XAxisMax = New System.Windows.Forms.TrackBar
        Me.Label_MinDate = New System.Windows.Forms.Label
        Me.But_Redraw = New System.Windows.Forms.Button
        Me.Label_MaxDate = New System.Windows.Forms.Label
        CType(Me.Slide_XAxisMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slide_XAxisMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ZG_Level
        '
        Me.ZG_Level.Location = New System.Drawing.Point(12, 12)
        Me.ZG_Level.Name = "ZG_Level"
        Me.ZG_Level.ScrollGrace = 0
        Me.ZG_Level.ScrollMaxX = 0
        Me.ZG_Level.ScrollMaxY = 0
        Me.ZG_Level.ScrollMaxY2 = 0
        Me.ZG_Level.ScrollMinX = 0
        Me.ZG_Level.ScrollMinY = 0
        Me.ZG_Level.ScrollMinY2 = 0
        Me.ZG_Level.Size = New System.Drawing.Size(710, 449)
        Me.ZG_Level.TabIndex = 0
        '
        'Slide_XAxisMin
        '
        Me.Slide_XAxisMin.Location = New System.Drawing.Point(12, 467)
        Me.Slide_XAxisMin.Name = "Slide_XAxisMin"
        Me.Slide_XAxisMin.Size = New System.Drawing.Size(275, 45)
        Me.Slide_XAxisMin.TabIndex = 1
        Me.Slide_XAxisMin.TickFrequency = 365
        '
        'Slide_XAxisMax
        '
        Me.Slide_XAxisMax.Location = New System.Drawing.Point(366, 468)
        Me.Slide_XAxisMax.Name = "Slide_XAxisMax"
        Me.Slide_XAxisMax.Size = New System.Drawing.Size(275, 45)
        Me.Slide_XAxisMax.TabIndex = 2
        Me.Slide_XAxisMax.TickFrequency = 365
        '
        'Label_MinDate
        '
        Me.Label_MinDate.AutoSize = True
        Me.Label_MinDate.Location = New System.Drawing.Point(123, 468)
        Me.Label_MinDate.Name = "Label_MinDate"
        Me.Label_MinDate.Size = New System.Drawing.Size(53, 13)
        Me.Label_MinDate.TabIndex = 3
        Me.Label_MinDate.Text = "Date Min:"
        '
        'But_Redraw
        '
        Me.But_Redraw.Location = New System.Drawing.Point(626, 479)
        Me.But_Redraw.Name = "But_Redraw"
        Me.But_Redraw.Size = New System.Drawing.Size(96, 23)
        Me.But_Redraw.TabIndex = 4
        Me.But_Redraw.Text = "Update Scale"
        Me.But_Redraw.UseVisualStyleBackColor = True
        '
        'Label_MaxDate
        '
        Me.Label_MaxDate.AutoSize = True
        Me.Label_MaxDate.Location = New System.Drawing.Point(476, 468)
        Me.Label_MaxDate.Name = "Label_MaxDate"
        Me.Label_MaxDate.Size = New System.Drawing.Size(56, 13)
        Me.Label_MaxDate.TabIndex = 5
        Me.Label_MaxDate.Text = "Date Max:"
        '
        'Graph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 514)
        Me.Controls.Add(Me.Label_MaxDate)
        Me.Controls.Add(Me.But_Redraw)
        Me.Controls.Add(Me.Label_MinDate)
        Me.Controls.Add(Me.Slide_XAxisMax)
        Me.Controls.Add(Me.Slide_XAxisMin)
        Me.Controls.Add(Me.ZG_Level)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(750, 500)
        Me.Name = "Graph"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Graph"
        CType(Me.Slide_XAxisMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slide_XAxisMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ZG_Level As ZedGraph.ZedGraphControl
    Friend WithEvents Slide_XAxisMin As System.Windows.Forms.TrackBar
    Friend WithEvents Slide_XAxisMax As System.Windows.Forms.TrackBar
    Friend WithEvents Label_MinDate As System.Windows.Forms.Label
    Friend WithEvents But_Redraw As System.Windows.Forms.Button
    Friend WithEvents Label_MaxDate As System.Windows.Forms.Label
End Class
