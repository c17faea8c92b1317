' Stand-in for the report library (CrystalDecisions): a viewer that renders no report and only
' names the file of the report it was given, and a document that keeps the file name it loads.
Namespace CrystalDecisions.Windows.Forms
    Public Enum ToolPanelViewType
        None
    End Enum

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.Panel

        Private Source As Object

        Public Property ActiveViewIndex As Integer
        Public Property ShowCopyButton As Boolean
        Public Property ShowExportButton As Boolean
        Public Property ShowGotoPageButton As Boolean
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowLogo As Boolean
        Public Property ShowParameterPanelButton As Boolean
        Public Property ToolPanelView As ToolPanelViewType

        Public Property ReportSource As Object
            Get
                Return Source
            End Get
            Set(ByVal value As Object)
                Source = value
                Controls.Clear()
                Controls.Add(New Global.System.Windows.Forms.Label With {
                    .Text = CType(value, CrystalReports.Engine.ReportDocument).FileName,
                    .Dock = Global.System.Windows.Forms.DockStyle.Fill})
            End Set
        End Property
    End Class
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Public Property FileName As String

        Public Sub Load(ByVal filename As String)
            If Not Global.System.IO.File.Exists(filename) Then
                Throw New Global.System.IO.FileNotFoundException("Report file not found", filename)
            End If
            Me.FileName = filename
        End Sub
    End Class
End Namespace
