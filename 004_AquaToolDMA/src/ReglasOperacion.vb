Public Class ReglasOperacion

    ''' <summary>
    ''' Tables handed over by the caller and passed on to the edit dialog; the delete handler also
    ''' removes this rule's dependent rows from them.
    ''' </summary>
    Private m_Indic As AQTDataSet.IndicAlarmaDataTable
    Private m_ElementosCalculo As AQTDataSet.TAuxIAEmbalsesDataTable
    Private m_Curvas As AQTDataSet.TAuxIAVolCoefDataTable
    Private m_ListaElemento As AQTDataSet.TAuxEscElemDataTable
    ''' <summary>
    ''' Setting the table rebuilds the list with each row's gtNombre, so the list item text is what
    ''' the handlers use to find the row again.
    ''' </summary>
    Public Property Indicadores() As AQTDataSet.IndicAlarmaDataTable
        Get
            Return m_Indic
        End Get
        Set(ByVal value As AQTDataSet.IndicAlarmaDataTable)
            m_Indic = value

            Dim row As AQTDataSet.IndicAlarmaRow

            lstIndicadores.Items.Clear()
            For Each row In m_Indic
                lstIndicadores.Items.Add(row.gtNombre)
            Next

        End Set
    End Property

    Private Sub btnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditar.Click
        If lstIndicadores.SelectedIndex >= 0 Then
            ' Single quotes are doubled so a name such as O'Neil becomes the RowFilter literal
            ' 'O''Neil'; if two rows share a name, Item(0) takes the first match.
            m_Indic.DefaultView.RowFilter = "gtNombre='" & Replace(CStr(lstIndicadores.SelectedItem), "'", "''") & "'"
            ReglasOperacionEditar.ListaElementos = ListaElementos
            ReglasOperacionEditar.ElementosCalculo = ElementosCalculo
            ReglasOperacionEditar.Curvas = Curvas

            ' The dialog edits its own copy; only on OK are its values copied back into the
            ' filtered row with ItemArray, and the list text is updated from the dialog's name
            ' box.
            ReglasOperacionEditar.Indicador = m_Indic.DefaultView.Item(0).Row
            If ReglasOperacionEditar.ShowDialog() = Windows.Forms.DialogResult.OK Then

                m_Indic.DefaultView.Item(0).Row.ItemArray = ReglasOperacionEditar.Indicador.ItemArray
                lstIndicadores.Items.Item(lstIndicadores.SelectedIndex) = ReglasOperacionEditar.txtNombre.Text

            End If
            ' Disposing the default form instance means the next access to ReglasOperacionEditar
            ' creates a fresh form.
            ReglasOperacionEditar.Dispose()
        Else
            MsgBox(My.Resources.msgSeleccionarReglaOperacion, MsgBoxStyle.Critical)
        End If
    End Sub
    Public Property ElementosCalculo() As AQTDataSet.TAuxIAEmbalsesDataTable
        Get
            Return m_ElementosCalculo
        End Get
        Set(ByVal value As AQTDataSet.TAuxIAEmbalsesDataTable)
            m_ElementosCalculo = value
        End Set
    End Property

    Public Property Curvas() As AQTDataSet.TAuxIAVolCoefDataTable
        Get
            Return m_Curvas
        End Get
        Set(ByVal value As AQTDataSet.TAuxIAVolCoefDataTable)
            m_Curvas = value
        End Set
    End Property
    Public Property ListaElementos() As AQTDataSet.TAuxEscElemDataTable
        Get
            Return m_ListaElemento
        End Get
        Set(ByVal value As AQTDataSet.TAuxEscElemDataTable)
            m_ListaElemento = value
        End Set
    End Property

    Private Sub lstIndicadores_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstIndicadores.DoubleClick
        ' Double-clicking an item behaves exactly like the Edit button.
        btnEditar_Click(sender, e)
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        Dim row As AQTDataSet.IndicAlarmaRow
        row = m_Indic.NewIndicAlarmaRow
        ' Codes are numbered per scenario: with no rows for the current scenario, Compute returns
        ' DBNull and the code starts at 1; if the highest is 3, the new row gets 4.
        If IsDBNull(m_Indic.Compute("max(CodElemento)", "CodEscenario=" & Main.AqtData.praCodEscenario)) Then
            row.CodElemento = 1
        Else
            row.CodElemento = m_Indic.Compute("max(CodElemento)", "CodEscenario=" & Main.AqtData.praCodEscenario) + 1
        End If

        row.CodEscenario = Main.AqtData.praCodEscenario
        ' New rules start with these fixed defaults and a name built from the code, for example
        ' "Regla operación nº 4".
        row.tipoCurva = 1
        row.tipoElemento = 12
        row.tipoAccion = 1
        row.mesesAportacion = 12
        row.gtNombre = "Regla operación nº " & row.CodElemento
        m_Indic.AddIndicAlarmaRow(row)

        'Listbox
        lstIndicadores.Items.Add(row.gtNombre)
        ' Selecting the new name makes the edit handler open the dialog for this row; if the
        ' dialog is cancelled, the row stays with its defaults.
        lstIndicadores.SelectedItem = row.gtNombre

        btnEditar_Click(sender, e)

    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        If lstIndicadores.SelectedIndex >= 0 Then
            ' The rule is found by name, and then its rows in both auxiliary tables are deleted by
            ' matching CodElemento.
            m_Indic.DefaultView.RowFilter = "gtNombre='" & Replace(CStr(lstIndicadores.SelectedItem), "'", "''") & "'"
            m_ElementosCalculo.DefaultView.RowFilter = "CodElemento=" & DirectCast(m_Indic.DefaultView.Item(0).Row, AQTDataSet.IndicAlarmaRow).CodElemento
            ' The loop runs backwards because deleted rows drop out of the filtered view, which
            ' shrinks its count while the loop runs.
            For i As Integer = m_ElementosCalculo.DefaultView.Count - 1 To 0 Step -1
                m_ElementosCalculo.DefaultView.Item(i).Row.Delete()
            Next
            m_Curvas.DefaultView.RowFilter = "CodElemento=" & DirectCast(m_Indic.DefaultView.Item(0).Row, AQTDataSet.IndicAlarmaRow).CodElemento
            For i As Integer = m_Curvas.DefaultView.Count - 1 To 0 Step -1
                m_Curvas.DefaultView.Item(i).Row.Delete()
            Next

            ' The rule itself is deleted only after its dependent rows, and then its list entry is
            ' removed.
            m_Indic.DefaultView.Item(0).Row.Delete()
            lstIndicadores.Items.RemoveAt(lstIndicadores.SelectedIndex)
        Else
            MsgBox(My.Resources.msgSeleccionarReglaOperacion, MsgBoxStyle.Critical)
        End If
    End Sub



End Class
