' Lists the bank accounts from tbl_bank_name in a grid and, when the user double-clicks a row,
' copies that account into every target form that is currently visible, then disposes itself.
' load_data calls connect to give the form-level connection its connection string, then fills a
' new DataSet and binds the grid to it. The double-click handler reads the grid by column
' position, so it depends on the column order that load_data selects.
Imports System.Data.OleDb
Public Class bank_search
    Dim ds As New DataSet
    Dim cmd As New OleDbCommand
    Dim sda As New OleDbDataAdapter
    ''' <summary>
    ''' This form-level connection is the one load_data opens; the adapter and command it uses are
    ''' created fresh on each call.
    ''' </summary>
    Dim con As New OleDbConnection
    Private Sub connect()
        con.ConnectionString = connectiondb.con_str
    End Sub
    ''' <summary>
    ''' The grid is bound by DataSet and table name, and columns are then set by index following the
    ''' SELECT list: 0 is id (hidden), 1 is bank_name and 2 is bank_hesab_no.
    ''' </summary>
    Public Sub load_data()
        Try

            Dim ds As New DataSet
            Dim cmd As New OleDbCommand
            Dim sda As New OleDbDataAdapter

            connect()
            ds.Clear()
            cmd.CommandText = "SELECT id,bank_name,bank_hesab_no From tbl_bank_name"
            cmd.Parameters.Clear()
            cmd.Connection = con
            sda.SelectCommand = cmd
            sda.SelectCommand.Connection = con
            ' The connection stays open only around Fill, and Finally closes it again so a failed
            ' Fill does not leave it open.
            con.Open()
            sda.Fill(ds, "tbl_bank_name")
            con.Close()
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "tbl_bank_name"

            With DataGridView1
                .Columns(0).Visible = False
                .Columns(1).Width = 200
                .Columns(2).Width = 165
                .Columns(1).HeaderText = "نام بانک"
                .Columns(2).HeaderText = "شماره حساب"
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "خطای زیر موجود است")
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub bank_search_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = main.Icon
        load_data()
    End Sub

    ''' <summary>
    ''' Despite its name, this runs on a cell double-click and reads CurrentRow rather than
    ''' e.RowIndex; with no current row the exception is caught and shown, and the form stays open.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try

            Dim i As Integer = DataGridView1.CurrentRow.Index
            ' Each visible target form is checked on its own, so one pick can fill several open
            ' forms at once.
            If bank_transfer.Visible = True Then
                ' The text of lbl_hesab_select decides which of the two account slots on
                ' bank_transfer gets the id and name; for example, a value of 2 fills only
                ' lbl_hesab_id_2 and lbl_hesab_2.
                If bank_transfer.lbl_hesab_select.Text = 1 Then
                    bank_transfer.lbl_hesab_id_1.Text = DataGridView1.Item(0, i).Value
                    bank_transfer.lbl_hesab_1.Text = DataGridView1.Item(1, i).Value
                End If
                If bank_transfer.lbl_hesab_select.Text = 2 Then
                    bank_transfer.lbl_hesab_id_2.Text = DataGridView1.Item(0, i).Value
                    bank_transfer.lbl_hesab_2.Text = DataGridView1.Item(1, i).Value
                End If
                ' Reloading and enabling the controls run after either slot is filled, even if the
                ' selector matched neither slot.
                bank_transfer.load_mande_bank()
                bank_transfer.CheckBox1.Enabled = True
                bank_transfer.Button2.Enabled = True
            End If
            If mande_bank.Visible = True Then
                mande_bank.lbl_bank_id.Text = DataGridView1.Item(0, i).Value
                ' mande_bank is the only target that also receives the account number from column
                ' 2.
                mande_bank.lbl_sh_hesab.Text = DataGridView1.Item(2, i).Value
                mande_bank.lbl_bank_name.Text = DataGridView1.Item(1, i).Value
                mande_bank.load_mande_bank()
            End If
            If pardakht.Visible = True Then
                pardakht.lbl_bank_id.Text = DataGridView1.Item(0, i).Value
                pardakht.lbl_bank_name.Text = DataGridView1.Item(1, i).Value
            End If
            If aza_transfer.Visible = True Then
                aza_transfer.lbl_bank_id.Text = DataGridView1.Item(0, i).Value
                aza_transfer.lbl_bank_name.Text = DataGridView1.Item(1, i).Value
            End If
            If hazine_ha.Visible = True Then
                hazine_ha.lbl_bank_id.Text = DataGridView1.Item(0, i).Value
                hazine_ha.lbl_bank_name.Text = DataGridView1.Item(1, i).Value
            End If

            If variz_bardasht.Visible = True Then
                variz_bardasht.lbl_bank_id.Text = DataGridView1.Item(0, i).Value
                variz_bardasht.lbl_bank_name.Text = DataGridView1.Item(1, i).Value
            End If
            If daramadha.Visible = True Then
                daramadha.lbl_bank_id.Text = DataGridView1.Item(0, i).Value
                daramadha.lbl_bank_name.Text = DataGridView1.Item(1, i).Value
            End If
            If pardakht_grp.Visible = True Then
                pardakht_grp.lbl_bank_id.Text = DataGridView1.Item(0, i).Value
                pardakht_grp.lbl_bank_name.Text = DataGridView1.Item(1, i).Value
            End If
            ' Disposal happens only after every copy succeeds; an exception skips it and leaves
            ' the search form open.
            Me.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "خطای زیر موجود است")
        End Try
    End Sub
End Class
