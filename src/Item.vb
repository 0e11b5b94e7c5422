' Holds a part's colour and size and fills them from [Items Query] through OleDb, either by part
' ID or by colour and size. After either load, the width and height are also converted to fraction
' text with Tools.GetFraction.
Imports System.Data.OleDb

Public Class Item

    'Skeleton class for Item
    Property Color As String
    Property Width As Double
    Property Height As Double
    Property WidthFrac As String
    Property HeightFrac As String
    Property PartID As Int32
    Property Desc As String


    Public Sub New()

    End Sub

    Public Sub New(ByVal nColor As String, ByVal nWidth As Double, ByVal nHeight As Double)
        Color = nColor
        Width = nWidth
        Height = nHeight
    End Sub

    Public Sub Load(ByVal lPartID As Int32)
        PartID = lPartID
        ' OleDb binds the ? placeholders by position, so the order in which parameters are added
        ' matters and the "@p" names are ignored.
        Dim LoadSQL As String = "Select Color,Width,Height from [Items Query] where PartID = ?"

        Using cn As New OleDbConnection(dbActions.Get_Connection_String)
            cn.Open()
            Dim LoadCmd As New OleDbCommand(LoadSQL, cn)
            With LoadCmd.Parameters
                .AddWithValue("@p1", PartID)
            End With
            Dim dr As OleDbDataReader = LoadCmd.ExecuteReader
            ' If several rows match, the last one read wins; if no row matches, the earlier
            ' property values stay.
            While dr.Read
                Color = dr("Color")
                Width = dr("Width")
                Height = dr("Height")
            End While
        End Using

        WidthFrac = Tools.GetFraction(Width)
        HeightFrac = Tools.GetFraction(Height)
    End Sub

    Public Sub Load(ByVal lColor As String, ByVal lWidth As Double, ByVal lHeight As Double)
        Color = lColor
        Width = lWidth
        Height = lHeight

        Dim LoadSQL As String = "Select ID from [Items Query] where Color = ? and Width=? and Height=?"

        Using cn As New OleDbConnection(dbActions.Get_Connection_String)
            cn.Open()
            Dim LoadCmd As New OleDbCommand(LoadSQL, cn)
            With LoadCmd.Parameters
                .AddWithValue("@p1", Color)
                .AddWithValue("@p2", Width)
                .AddWithValue("@p3", Height)
            End With
            Dim dr As OleDbDataReader = LoadCmd.ExecuteReader
            While dr.Read
                ' If no row matches, PartID keeps its previous value.
                PartID = dr("ID")
            End While
        End Using

        WidthFrac = Tools.GetFraction(Width)
        HeightFrac = Tools.GetFraction(Height)
    End Sub
End Class
