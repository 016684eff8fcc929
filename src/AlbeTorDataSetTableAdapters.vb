Imports System.Data.OleDb

Namespace AlbeTorDataSetTableAdapters

    ''' <summary>
    ''' Reads table Evvedex of the flight database that My.Settings.AlbeTorConnectionString1 names
    ''' (AlbeTor.accdb in the program's folder) into the typed table of AlbeTorDataSet.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Partial Public Class EvvedexTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Replaces the table's rows with all stored flights and gives back how many were read.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As AlbeTorDataSet.EvvedexDataTable) As Integer
            Dim Verbindung As New OleDbConnection With {.ConnectionString = My.Settings.AlbeTorConnectionString1}
            Dim Befehl As New OleDbCommand With {.Connection = Verbindung, .CommandText = "SELECT * FROM Evvedex"}
            Dim Adapter As New OleDbDataAdapter With {.SelectCommand = Befehl}
            dataTable.Clear()
            Return Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
