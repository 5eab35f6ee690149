' Exposes one shared, untyped field to code within this assembly.
Namespace GrapeCity.ActiveReports.Export.Excel.Section
    Friend Class FileFormat

#Region "Structure part"
        ''' <summary>
        ''' Declared As Object, so readers must cast it to use it.
        ''' </summary>
        Friend Shared Xlsx As Object

#End Region

    End Class
End Namespace
