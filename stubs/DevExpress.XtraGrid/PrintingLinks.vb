' Stand-in for DevExpress's printing links (component and composite links) and their Excel export, through ClosedXML.
Namespace DevExpress.XtraPrintingLinks
    Public Class PrintableComponentLinkBase
        Inherits LinkBase
        Public Property Component As IComponent

        Public Sub New()
        End Sub
        Public Sub New(ps As PrintingSystemBase)
            MyBase.New(ps)
        End Sub

        Friend Overrides Sub Compose(d As BrickDocument)
            If TypeOf Component Is GridControl Then d.AddGrid(CType(Component, GridControl)) Else d.AddPicture(CType(Component, Control))
        End Sub
    End Class

    Public Class CompositeLinkBase
        Inherits LinkBase
        Public ReadOnly Property Links As New List(Of LinkBase)

        Public Sub New()
        End Sub
        Public Sub New(ps As PrintingSystemBase)
            MyBase.New(ps)
        End Sub

        Friend Overrides Sub Compose(d As BrickDocument)
            For i = 0 To Links.Count - 1
                If d.PagePerLink AndAlso i > 0 Then d.NewPage()
                Links(i).Compose(d)
            Next
        End Sub

        Public Sub CreatePageForEachLink()
            Document = New BrickDocument(Me, True)
        End Sub

        ' Each grid link's captions (bold) and rows as typed values: on a sheet of its own, or one after another
        ' on a single sheet in SingleFile mode.
        Public Sub ExportToXlsx(filePath As String, options As XlsxExportOptions)
            Using wb As New XLWorkbook()
                Dim ws As IXLWorksheet = Nothing, row = 0
                For Each grid In Links.OfType(Of PrintableComponentLinkBase)().Select(Function(l) l.Component).OfType(Of GridControl)()
                    If ws Is Nothing OrElse options.ExportMode <> XlsxExportMode.SingleFile Then
                        ws = wb.AddWorksheet(options.SheetName & (wb.Worksheets.Count + 1))
                        row = 0
                    Else
                        row += 1
                    End If
                    Dim v = grid.View, cols = v.Columns.Where(Function(c) c.Visible).ToList()
                    row += 1
                    For i = 0 To cols.Count - 1
                        ws.Cell(row, i + 1).SetValue(cols(i).Caption).Style.Font.Bold = True
                    Next
                    For r = 0 To v.RowCount - 1
                        row += 1
                        For i = 0 To cols.Count - 1
                            Dim value = v.GetRowCellValue(r, cols(i))
                            If TypeOf value Is String Then
                                ws.Cell(row, i + 1).SetValue(CStr(value))
                            ElseIf value IsNot DBNull.Value Then
                                ws.Cell(row, i + 1).Value = value
                            End If
                        Next
                    Next
                    ws.Columns().AdjustToContents()
                Next
                If ws Is Nothing Then wb.AddWorksheet(options.SheetName & 1)
                wb.SaveAs(filePath)
            End Using
        End Sub
    End Class

    Public Class CompositeLink
        Inherits CompositeLinkBase
        Public Sub New()
        End Sub
        Public Sub New(ps As PrintingSystemBase)
            MyBase.New(ps)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraPrinting
    Public Enum XlsxExportMode
        SingleFile
        SingleFilePageByPage
        DifferentFiles
    End Enum

    Public Class XlsxExportOptions
        Public Property ExportMode As XlsxExportMode
        Public Property SheetName As String = "Sheet"
    End Class
End Namespace
