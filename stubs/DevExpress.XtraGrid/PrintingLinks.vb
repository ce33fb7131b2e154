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
            For Each l In Links
                l.Compose(d)
            Next
        End Sub

        ' Builds the pages; the export below puts each link on a sheet of its own.
        Public Sub CreatePageForEachLink()
            CreateDocument()
        End Sub

        ' Each grid link's captions (bold) and rows as typed values, on a sheet of its own.
        Public Sub ExportToXlsx(filePath As String, options As XlsxExportOptions)
            Using wb As New XLWorkbook()
                For Each grid In Links.OfType(Of PrintableComponentLinkBase)().Select(Function(l) l.Component).OfType(Of GridControl)()
                    Dim ws = wb.AddWorksheet("Sheet" & (wb.Worksheets.Count + 1)), row = 1
                    Dim v = grid.View, cols = v.Columns.ToList()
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
                If wb.Worksheets.Count = 0 Then wb.AddWorksheet("Sheet1")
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
        SingleFilePageByPage
    End Enum

    Public Class XlsxExportOptions
        Public Property ExportMode As XlsxExportMode
    End Class
End Namespace
