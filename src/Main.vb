' Partial form class declaring shared form state: a timer, a row index, the active panel, an
' inventory DataTable, two decimal values and the designer's component container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Class variables"
    ''' <summary>
    ''' System.Timers.Timer raises Elapsed on a thread-pool thread unless SynchronizingObject is
    ''' set.
    ''' </summary>
    Dim theTimer As System.Timers.Timer
    Dim rowIndex As Integer
    Dim activePanel As Panel
    Dim dtCurInventory As DataTable
    Dim jpof As Decimal
    Dim cutcost As Decimal


#End Region 'Class variables

    Private components As System.ComponentModel.IContainer

End Class
