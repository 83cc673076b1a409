' A user control that lets the user pick a contaminant from a combo box and shows one of two child
' editors for it. The host assigns the solids, toxics, general-data and initial-concentration
' tables through the properties. The general-data and concentration setters bind them to the combo
' and the grid. The combo's selection handler then passes the matching row to either the sediments
' editor or the remaining-toxics editor.
Imports AQTLibValidacionDatosDMA

Public Class ConduccionToxicos

    Private _Solidos As AQTDataSet.MCTX_SolidosSuspDataTable
    Private _Toxicos As AQTDataSet.MCTX_ToxicosDataTable
    Private _Contaminantes As AQTDataSet.MCTX_DatosGeneralesDataTable
    ''' <summary>
    ''' Hidden from designer serialization so the designer never writes these runtime data tables
    ''' into the form's generated code.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Property Solidos() As AQTDataSet.MCTX_SolidosSuspDataTable
        Get
            Return _Solidos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_SolidosSuspDataTable)
            _Solidos = value
        End Set
    End Property
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Property Toxicos() As AQTDataSet.MCTX_ToxicosDataTable
        Get
            Return _Toxicos
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ToxicosDataTable)
            _Toxicos = value
        End Set
    End Property
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Property Contaminantes() As AQTDataSet.MCTX_DatosGeneralesDataTable
        Get
            Return _Contaminantes
        End Get
        Set(ByVal value As AQTDataSet.MCTX_DatosGeneralesDataTable)
            _Contaminantes = value
            ' Rebinding the combo and then forcing index -1 clears any selection, so no
            ' contaminant is chosen right after new data arrives.
            MCTX_DatosGeneralesBindingSource.DataSource = _Contaminantes
            cmbContaminantesToxicos.SelectedIndex = -1
        End Set
    End Property

    Private _ToxicosInicial As AQTDataSet.MCTX_ConcentracionesDataTable
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Property ToxicosInicial() As AQTDataSet.MCTX_ConcentracionesDataTable
        Get
            Return _ToxicosInicial
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ConcentracionesDataTable)
            _ToxicosInicial = value
            ' Turned off before binding so the grid keeps its designer-defined columns instead of
            ' adding one per table column.
            dwToxicos.AutoGenerateColumns = False
            MCTXConcentracionesBindingSource.DataSource = _ToxicosInicial
        End Set
    End Property

    Private Sub cmbContaminantesToxicos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbContaminantesToxicos.SelectedIndexChanged

        ' Both editors are hidden first so at most one is visible; index -1 matches no case and
        ' leaves both hidden.
        Me.ConduccionToxicosResto1.Visible = False
        Me.ConduccionToxicosSedimentos1.Visible = False
        Select Case cmbContaminantesToxicos.SelectedIndex
            Case 0
                ' With an empty solids table, the sediments editor is still shown but keeps
                ' whatever row it held before.
                If _Solidos.Rows.Count > 0 Then
                    Me.ConduccionToxicosSedimentos1.SolidosSuspendidos = _Solidos.Rows(0)
                End If
                Me.ConduccionToxicosSedimentos1.Visible = True
            Case Is > 0
                Dim con As Object
                ' Late-bound access to the selected item's underlying row to read its contaminant
                ' id.
                con = cmbContaminantesToxicos.SelectedItem.row.idCont()
                ' First throws if no toxics row has the selected contaminant id.
                Me.ConduccionToxicosResto1.Toxicos = ( _
                                       From tx As AQTDataSet.MCTX_ToxicosRow In _Toxicos _
                                       Where tx.idCont = con _
                                       ).First
                Me.ConduccionToxicosResto1.Visible = True
        End Select

    End Sub

    Private Sub ConduccionToxicos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not DesignMode Then
            ' Compares the lowercased full type name of the hosting form, so any form type
            ' containing "conduccion" changes the caption.
            If Me.TopLevelControl.GetType.ToString().ToLower.Contains("conduccion") Then
                Me.tbConcentracionInicial.Text = "Contaminación difusa"
            End If
        End If
    End Sub
End Class
