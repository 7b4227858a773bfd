' Stand-in for the commercial report viewer control (built on WPF, not served by any registry
' here): only the members Form1.Designer.vb sets. Once shown with AutoRender on, it reads the
' report definition that RenderSettings.DefinitionUri names ("/Assembly;component/Name", the
' resource Name of that assembly), calls the data source the definition names and shows the
' records it returns as rows of a grid, one column for each field of the definition.
Imports System.Reflection
Imports System.Windows.Forms
Imports System.Xml

Namespace Infragistics.Controls.Reports
    Public Enum PageFit
        None
    End Enum
End Namespace

Namespace Infragistics.Win.UltraWinReportViewer
    Public Class PageMargin
    End Class

    Public Class ClientRenderSettings
        Public Property DefinitionUri As Uri
    End Class

    Public Class UltraReportViewer
        Inherits UserControl

        Private ReadOnly grilla As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(grilla)
        End Sub

        Public Property AutoRender As Boolean
        Public Property CurrentPage As Integer
        Public Property IsParametersPaneVisible As Boolean
        Public Property MergedDictionary As Object
        Public Property PageFit As Infragistics.Controls.Reports.PageFit
        Public Property PageMargin As PageMargin
        Public Property RenderSettings As ClientRenderSettings
        Public Property ZoomScale As Integer

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            If AutoRender Then Render()
        End Sub

        Private Sub Render()
            Dim partes As String() = RenderSettings.DefinitionUri.OriginalString.TrimStart("/"c).Split(New String() {";component/"}, StringSplitOptions.None)
            Dim ensamblado As Assembly = Assembly.Load(partes(0))
            Dim definicion As New XmlDocument
            Using flujo = ensamblado.GetManifestResourceStream(partes(1))
                definicion.Load(flujo)
            End Using
            Dim origen As XmlElement = CType(definicion.SelectSingleNode("/Report/DataSource"), XmlElement)
            Dim tipo As Type = ensamblado.GetType(origen.GetAttribute("Type"), True)
            Dim registros = CType(tipo.GetMethod(origen.GetAttribute("Method")).Invoke(Activator.CreateInstance(tipo), Nothing), IEnumerable)
            Dim campos = definicion.SelectNodes("/Report/Field").Cast(Of XmlElement)().Select(Function(campo) tipo.GetProperty(campo.GetAttribute("Name"))).ToList()
            For Each campo In campos
                grilla.Columns.Add(campo.Name, campo.Name)
            Next
            For Each registro In registros
                grilla.Rows.Add(campos.Select(Function(campo) campo.GetValue(registro)).ToArray())
            Next
        End Sub
    End Class
End Namespace
