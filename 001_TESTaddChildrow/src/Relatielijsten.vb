''' <summary>
''' Mono's BindingSource does not follow a relation of a relation (the dates under a company's drawings,
''' the statuses under those dates): it drops the DataMember while the list above is empty. Such a list
''' is bound to its own table instead, and filtered on the row chosen in the list above it. Every list
''' that hangs under such a list is bound this way too: Mono hands a list's filter on to the list above.
''' </summary>
Module Relatielijsten

    Public Sub Volg(ByVal lijst As BindingSource, ByVal tabel As DataTable, ByVal bovenlijst As BindingSource, ByVal sleutel As String)
        lijst.DataMember = ""
        lijst.DataSource = tabel
        Dim filteren = Sub() lijst.Filter = sleutel & " = " & Gekozen(bovenlijst, sleutel)
        AddHandler bovenlijst.CurrentChanged, Sub() filteren()
        AddHandler bovenlijst.ListChanged, Sub() filteren()
        filteren()
    End Sub

    ''' <summary>
    ''' Mono's ComboBox selects nothing when the list under it is (re)filled, though the list stands on a row
    ''' (on Windows the shown row is the selected one), and Mono leaves a bound box's value when its list
    ''' becomes empty (on Windows the box clears). Called once from the Load of each form whose lists are read.
    ''' </summary>
    Public Sub VolgPositie(ByVal scherm As Control)
        For Each element As Control In scherm.Controls
            VolgPositie(element)
            Dim keuzelijst = TryCast(element, ComboBox)
            If keuzelijst IsNot Nothing AndAlso keuzelijst.DataSource IsNot Nothing Then
                Dim lijst = CType(keuzelijst.BindingContext(keuzelijst.DataSource), CurrencyManager)
                AddHandler lijst.ListChanged, Sub()
                                                  keuzelijst.SelectedIndex = lijst.Position
                                                  If lijst.Position < 0 Then keuzelijst.Text = ""
                                              End Sub
            End If
            For Each koppeling As Binding In element.DataBindings
                Dim vak = koppeling
                AddHandler CType(vak.BindingManagerBase, CurrencyManager).ListChanged,
                    Sub() If vak.BindingManagerBase.Count = 0 Then ComponentModel.TypeDescriptor.GetProperties(vak.Control)(vak.PropertyName).SetValue(vak.Control, Nothing)
            Next
        Next
    End Sub

    ' The key of the row at the list's position; -1 when there is none (while Mono resets a list, its
    ' position may lie outside it).
    Private Function Gekozen(ByVal bron As BindingSource, ByVal kolom As String) As Object
        If bron.Position < 0 OrElse bron.Position >= bron.Count Then Return -1
        Return CType(bron.List(bron.Position), DataRowView)(kolom)
    End Function

End Module
