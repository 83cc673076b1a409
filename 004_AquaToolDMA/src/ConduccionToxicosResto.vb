''' <summary>
''' Exposes one MCTX_ToxicosRow as the data source of MCTX_ToxicosBindingSource; the designer never
''' serializes it, and reading casts back, returning Nothing when unset but throwing if a non-row
''' object was assigned.
''' </summary>
Public Class ConduccionToxicosResto
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Property Toxicos() As AQTDataSet.MCTX_ToxicosRow
        Get
            Return CType(Me.MCTX_ToxicosBindingSource.DataSource(), AQTDataSet.MCTX_ToxicosRow)
        End Get
        Set(ByVal value As AQTDataSet.MCTX_ToxicosRow)
            Me.MCTX_ToxicosBindingSource.DataSource() = value
        End Set
    End Property
End Class
