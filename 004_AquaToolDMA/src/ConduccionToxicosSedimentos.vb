' Gives typed access to one MCTX_SolidosSuspRow held as the data source of
' MCTX_SolidosSuspBindingSource, so the row can be swapped in at run time.
Imports System.ComponentModel
Public Class ConduccionToxicosSedimentos
    ''' <summary>
    ''' Hidden keeps the designer from writing the row into generated code; the getter's CType
    ''' throws if another object type was assigned.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property SolidosSuspendidos() As AQTDataSet.MCTX_SolidosSuspRow
        Get
            Return CType(Me.MCTX_SolidosSuspBindingSource.DataSource(), AQTDataSet.MCTX_SolidosSuspRow)
        End Get
        Set(ByVal value As AQTDataSet.MCTX_SolidosSuspRow)
            Me.MCTX_SolidosSuspBindingSource.DataSource() = value
        End Set
    End Property
End Class
