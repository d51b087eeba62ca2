''' <summary>
''' What the table adapters of sozsiyDataSet and eymdfDataSet share. They fill their table from an
''' XML file beside the exe, in the DataSet's own XML format, in place of the Access files
''' (sozsiy.mdb, eymdf.mdb) that their connection strings name: Jet OLE DB does not exist under
''' Mono or Linux.
''' </summary>
<System.ComponentModel.DesignerCategory("code")> _
Public Class XmlTableAdapter
    Inherits System.ComponentModel.Component

    Public Property ClearBeforeFill As Boolean = True

    ''' <summary>
    ''' Reads fileName into a copy of the table's DataSet and merges its rows of that table into
    ''' dataTable. Returns the number of rows read.
    ''' </summary>
    Protected Function FillFromXml(ByVal dataTable As DataTable, ByVal fileName As String) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        Dim ds As DataSet = dataTable.DataSet.Clone()
        ds.ReadXml(Application.StartupPath & "\" & fileName, XmlReadMode.IgnoreSchema)
        dataTable.Merge(ds.Tables(dataTable.TableName))
        Return ds.Tables(dataTable.TableName).Rows.Count
    End Function
End Class
