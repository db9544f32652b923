''' <summary>
''' Holds the Spaltendaten DataTable, shared across the whole program.
''' </summary>
Module Globals

    Public Spaltendaten As New DataTable


End Module
