' Shows a modal dialog to create or edit one row of the Bedrijven table. SchermTonen stores the ID
' in mintBedrijvenID, and that value steers everything after it. An ID of 0 clears the text boxes
' for a new company, while any other value loads that row through a data reader. Clicking OK
' reloads the same row into a DataSet, copies the boxes into it and lets a command builder write
' the insert or update.
Imports System.Data.SqlClient

Public Class FrmBedrijf
    ''' <summary>
    ''' Set only by SchermTonen before the dialog shows, where 0 means a new company; both the load
    ''' and the save build their WHERE clause from it.
    ''' </summary>
    Private mintBedrijvenID As Integer

    Private Sub FrmBedrijf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Public Sub SchermTonen(ByVal intBedrijvenID As Integer)
        mintBedrijvenID = intBedrijvenID

        If mintBedrijvenID = 0 Then
            Bedrijfnieuw()
        Else
            BedrijfOphalen()

        End If
        ' ShowDialog blocks until the form closes, so the caller resumes only after the dialog is
        ' dismissed.
        Me.ShowDialog()
    End Sub
    Private Sub Bedrijfnieuw()
        TxtAdres.Text = ""
        TxtBedrijvenID.Text = ""
        TxtBedrijfsNaam.Text = ""
        TxtPlaats.Text = ""
        TxtPostcode1.Text = ""
        TxtPostbus.Text = ""
        TxtPostcode2.Text = ""
        TxtTelefoon.Text = ""
        TxtFax.Text = ""
    End Sub
    Private Sub BedrijfOphalen()

        Dim strQuery As String = "Select * from Bedrijven " & _
        "Where BedrijvenID = " & mintBedrijvenID
        Dim objConnection As New SqlConnection(My.Settings.Test_sqlexpress_docregdata2ConnectionString)
        Dim objCommand As New SqlCommand(strQuery, objConnection)

        objCommand.Connection.Open()
        ' OBJECTEN OPVULLEN
        Dim objDataReader As SqlDataReader = objCommand.ExecuteReader(CommandBehavior.CloseConnection)
        ' Read moves to the first row, so if the ID has no matching row, HasRows is false and
        ' every box keeps its current text.
        objDataReader.Read()

        ' A NULL column leaves its box as it was, while TxtBedrijvenID is taken from the field
        ' rather than from the row.
        If objDataReader.HasRows Then
            If Not IsDBNull(objDataReader("Adres")) Then
                TxtAdres.Text = objDataReader("Adres").ToString
            End If
            TxtBedrijvenID.Text = mintBedrijvenID
            If Not IsDBNull(objDataReader("Bedrijfsnaam")) Then
                TxtBedrijfsNaam.Text = objDataReader("Bedrijfsnaam").ToString
            End If
            If Not IsDBNull(objDataReader("Plaats")) Then
                TxtPlaats.Text = objDataReader("Plaats").ToString
            End If
            If Not IsDBNull(objDataReader("Postcode 1")) Then
                TxtPostcode1.Text = objDataReader("Postcode 1").ToString
            End If
            If Not IsDBNull(objDataReader("Telefoon")) Then
                TxtTelefoon.Text = objDataReader("Telefoon").ToString
            End If
            If Not IsDBNull(objDataReader("Fax")) Then
                TxtFax.Text = objDataReader("Fax").ToString
            End If
            If Not IsDBNull(objDataReader("Postbus")) Then
                TxtPostbus.Text = objDataReader("Postbus").ToString
            End If
            If Not IsDBNull(objDataReader("Postcode 2")) Then
                TxtPostcode2.Text = objDataReader("Postcode 2").ToString
            End If
        End If
        ' Because the reader was opened with CloseConnection, closing it also closes the
        ' connection.
        objDataReader.Close()

    End Sub
    Private Sub Bedrijfopslaan()
        Dim strQuery As String
        Dim objDataRow As DataRow
        Dim objDataset As DataSet

        strQuery = "Select * from Bedrijven " & _
        "Where BedrijvenID = " & mintBedrijvenID

        Dim objConnection As New SqlConnection(My.Settings.Test_sqlexpress_docregdata2ConnectionString)
        Dim objAdapter As New SqlDataAdapter(strQuery, objConnection)
        Dim objCommandbuilder As New SqlCommandBuilder(objAdapter)

        objDataset = New DataSet
        ' Fill opens and closes the connection itself, and with ID 0 it returns no rows but still
        ' gives the table the column schema that NewRow and the command builder need.
        objAdapter.Fill(objDataset, "BedrijvenDataTable")

        ' nieuwe datarij
        If mintBedrijvenID = 0 Then
            objDataRow = objDataset.Tables("BedrijvenDataTable").NewRow
            Bedrijfvullen(objDataRow)
            objDataset.Tables("BedrijvenDataTable").Rows.Add(objDataRow)
        Else
            'bestaande datarij aanpassen
            objDataRow = objDataset.Tables("BedrijvenDataTable").Rows(0)
            Bedrijfvullen(objDataRow)
        End If
        ' Update sends an INSERT for an added row or an UPDATE for a changed one, using commands
        ' the SqlCommandBuilder generates from the select query.
        objAdapter.Update(objDataset.Tables("BedrijvenDataTable"))

    End Sub
    ''' <summary>
    ''' Every box is written as a string, so an empty box becomes an empty string rather than NULL,
    ''' and BedrijvenID is never set here.
    ''' </summary>
    Private Sub Bedrijfvullen(ByRef objDataRow As DataRow)
        objDataRow.Item("Bedrijfsnaam") = TxtBedrijfsNaam.Text
        objDataRow.Item("Adres") = TxtAdres.Text
        objDataRow.Item("Postcode 1") = TxtPostcode1.Text
        objDataRow.Item("Plaats") = TxtPlaats.Text
        objDataRow.Item("Postbus") = TxtPostbus.Text
        objDataRow.Item("Postcode 2") = TxtPostcode2.Text
        objDataRow.Item("Telefoon") = TxtTelefoon.Text
        objDataRow.Item("Fax") = TxtFax.Text
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        ' The field is never updated after an insert, so while it stays 0 each OK press adds
        ' another company row.
        Bedrijfopslaan()
    End Sub
End Class
