<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim PageMargin2 As Infragistics.Win.UltraWinReportViewer.PageMargin = New Infragistics.Win.UltraWinReportViewer.PageMargin()
        Dim ClientRenderSettings1 As Infragistics.Win.UltraWinReportViewer.ClientRenderSettings = New Infragistics.Win.UltraWinReportViewer.ClientRenderSettings()
        Me.UltraReportViewer1 = New Infragistics.Win.UltraWinReportViewer.UltraReportViewer()
        Me.SuspendLayout()
        '
        'UltraReportViewer1
        '
        Me.UltraReportViewer1.AutoRender = True
        Me.UltraReportViewer1.CurrentPage = 0
        Me.UltraReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraReportViewer1.IsParametersPaneVisible = True
        Me.UltraReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.UltraReportViewer1.MergedDictionary = Nothing
        Me.UltraReportViewer1.Name = "UltraReportViewer1"
        Me.UltraReportViewer1.PageFit = Infragistics.Controls.Reports.PageFit.None
        Me.UltraReportViewer1.PageMargin = PageMargin2
        ClientRenderSettings1.DefinitionUri = New System.Uri("/Reportes;component/BitIngresoEgreso.igr", System.UriKind.Relative)
        Me.UltraReportViewer1.RenderSettings = ClientRenderSettings1
        Me.UltraReportViewer1.Size = New System.Drawing.Size(655, 398)
        Me.UltraReportViewer1.TabIndex = 0
        Me.UltraReportViewer1.ZoomScale = 100
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 398)
        Me.Controls.Add(Me.UltraReportViewer1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraReportViewer1 As Infragistics.Win.UltraWinReportViewer.UltraReportViewer

End Class
