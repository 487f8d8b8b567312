' Defines a typed table nested in the dataset whose rows are angebotnrRow objects; it holds its ID
' and rgnr column objects and raises events before and after row changes and deletions.
Partial Public Class dbDataSet1
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class angebotnrDataTable
        Inherits Global.System.Data.TypedTableBase(Of angebotnrRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnrgnr As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four events form before-and-after pairs for changes and for deletions, and all share
        ''' the angebotnrRowChangeEventHandler signature.
        ''' </summary>
        Public Event angebotnrRowChanging As angebotnrRowChangeEventHandler
        
        Public Event angebotnrRowChanged As angebotnrRowChangeEventHandler
        
        Public Event angebotnrRowDeleting As angebotnrRowChangeEventHandler
        
        Public Event angebotnrRowDeleted As angebotnrRowChangeEventHandler
        
    End Class

End Class
