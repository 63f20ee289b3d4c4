Option Strict Off
Option Explicit On

Imports System.Data.OleDb

''' <summary>
''' The table adapters the report designers create. Only rep_heyat_modire fills through one.
''' </summary>
Namespace DataSet1TableAdapters

    ''' <summary>
    ''' Holds only the ClearBeforeFill switch and has no Fill method, so it loads nothing by itself.
    ''' </summary>
    Public Class qu_bedehkaranTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class

    Public Class tbl_hazineTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class

    Public Class Tbl_cardexTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class

    ''' <summary>
    ''' The one adapter in this namespace with a Fill method.
    ''' </summary>
    Public Class tbl_heyat_modireTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Fills dataTable with every row of tbl_heyat_modire and returns the number of rows the
        ''' adapter added. OleDbDataAdapter.Fill opens the closed connection itself and closes it
        ''' again, so con is never opened here. With ClearBeforeFill left True, earlier rows are
        ''' removed first. Set to False, the new rows are added to those already in the table, and
        ''' rows matching a primary key are updated instead.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataSet1.tbl_heyat_modireDataTable) As Integer
            ' Each call makes its own connection and shares none with the forms.
            Dim con As New OleDbConnection(connectiondb.con_str)
            Dim cmd As New OleDbCommand("SELECT id, nam, tahsilat, sen, phone, tozihat FROM tbl_heyat_modire", con)
            Dim adapter As New OleDbDataAdapter(cmd)
            If Me.ClearBeforeFill = True Then
                dataTable.Clear()
            End If
            Return adapter.Fill(dataTable)
        End Function
    End Class

    Public Class variz_kolTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class

    Public Class Tbl_cardex1TableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class

    Public Class tbl_chkTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True
    End Class
End Namespace
