''' <summary>
''' Holds a measure type with a UI index, database value and index string, next to three shared
''' name-to-integer lookup tables.
''' </summary>
Public Structure UI_DB_Pair
    Public [type] As GetDBData.MeasureType
    Public UI_index As Integer
    Public DB_Value As String
    Public index_String As String
End Structure
Friend Class StringIndexTables
    ''' <summary>
    ''' These shared fields start as Nothing, so each table must be assigned before any lookup.
    ''' </summary>
    Friend Shared IndexByNameOne As Dictionary(Of String, Integer)
    Friend Shared IndexByNameTwo As Dictionary(Of String, Integer)
    Friend Shared IndexByNameThree As Dictionary(Of String, Integer)
End Class
