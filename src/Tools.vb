''' <summary>
''' Shared helpers for an inventory of sized, coloured items. It converts decimal sizes to
''' mixed-number fraction strings and back, and picks stock items that can substitute for a
''' requested colour and size, with costs adjusted for how far each is oversized. It also filters
''' and sorts an inventory view for a search box and colour, and opens a folder or address with the
''' system's opener.
''' </summary>
Public Class Tools


    Public Shared Function GetFraction(ByVal d As Double) As String
        If CStr(d).IndexOf(".") > 0 Then
            ' The denominator is 10 to the number of fractional digits, so 2.375 gives denom 1000
            ' and num 375.
            Dim denom As Int64 = CLng(10 ^ d.ToString().Split("."c)(1).Length)
            Dim num As Int64 = d.ToString().Split("."c)(1)

            Dim mn As Int64 = num
            Dim mx As Int64 = denom
            Dim n As Int64 = 0

            ' Euclid's algorithm leaves the greatest common divisor in mn; for 375 and 1000 that
            ' is 125.
            While mx <> 0
                n = mn Mod mx
                mn = mx
                mx = n
            End While

            Dim whole As String = d.ToString.Split("."c)(0)

            ' 2.375 becomes "2 3/8", and 0.5 becomes "0 1/2", since the whole part is always
            ' included.
            Return whole + " " + CStr(num \ mn) + "/" + CStr(denom \ mn)
        Else
            Return CStr(d)
        End If


    End Function

    Public Shared Function GetDecimal(ByVal frac As String) As Double

        Dim ret As String = "0"
        Dim num As Decimal = New Decimal()
        Dim denom As Decimal = New Decimal()
        Dim whole As Decimal = New Decimal()


        ' A null or empty input falls through and returns 0.
        If frac IsNot Nothing And frac <> "" Then
            If frac.IndexOf("/") <> -1 Then
                ' For a mixed number such as "2 3/8", the whole part is taken off first, giving 2
                ' + 3/8 = 2.375.
                If frac.IndexOf(" ") <> -1 Then
                    whole = CDec(frac.Substring(0, frac.IndexOf(" ")))
                    frac = frac.Substring(frac.IndexOf(" "))
                End If
                num = CDec(frac.Substring(0, frac.IndexOf("/")))
                denom = CDec(frac.Substring(frac.IndexOf("/") + 1))
                ret = (whole + (num / denom)).ToString

            Else
                ' Text without a slash is parsed directly as a plain number.
                ret = frac
            End If
        End If


        Return CDbl(ret)
    End Function

    Public Shared Function Get_Item_Alternates(Color As String, Width As Double, Height As Double, Optional ByRef dtCurInv As DataTable = Nothing, Optional ByVal NumItems As Integer = -1, Optional IncludeLowStock As Boolean = False, Optional blnOverRide As Boolean = False, Optional ByVal StateSide As Boolean = False, Optional ByVal jpof As Decimal = 0, Optional ByVal cutcost As Decimal = 0) As DataTable
        ' By default a match may be 0.375 narrower to 3 wider and 0 to 12 taller; with the
        ' override the limits become 0.75 narrower, 4 wider and 48 taller. For 24 by 36 the
        ' default range is 23.625–27 wide and 36–48 tall.
        Dim widthUnder As Double = 0.375
        Dim widthOver As Integer = 3
        Dim heightUnder As Integer = 0
        Dim heightOver As Integer = 12


        If blnOverRide Then
            widthOver = 4
            widthUnder = 0.75
            heightOver = 48
        End If

        Dim minWidth As Double = Width - (widthUnder)
        Dim maxWidth As Double = Width + (widthOver)
        Dim minHeight As Double = (Height - heightUnder)
        Dim maxHeight As Double = (Height + heightOver)

        Dim dt As New DataTable
        If dtCurInv IsNot Nothing Then
            ' The table is copied, so the width and cost changes below leave the caller's table
            ' untouched.
            dt = dtCurInv.Copy
        Else
            dt = dbActions.Get_FullInventory_DT(False, 0)
        End If

        For Each dr As DataRow In dt.Rows
            ' ExactSize rows are treated as half a unit wider, so an exact 24 is compared as 24.5.
            If dr("ExactSize") = 1 Then
                dr("WidthDec") = CDec(dr("WidthDec")) + 0.5
            End If
        Next
        dt.AcceptChanges()

        Dim dv = dt.DefaultView

        If StateSide Then
            dv.RowFilter = "sourcedesc = 'StateSide'"
        End If
        ' Zero means the surcharge comes from the stored options.
        If jpof = 0 Then jpof = dbActions.Get_Option_Value("JPOF")
        If cutcost = 0 Then cutcost = dbActions.Get_Option_Value("CutCost")
        Dim outTable As DataTable = dt.Clone


        Dim hasExact As Boolean = False
        For Each drv As DataRowView In dv
            Dim dr As DataRow = drv.Row
            Dim add As Boolean = False
            If dr("Color") = Color And (dr("WidthDec") >= minWidth And dr("WidthDec") <= maxWidth) _
                And (dr("HeightDec") >= minHeight And dr("HeightDec") <= maxHeight) Then

                Dim wDiff As Double = dr("WidthDec") - Width
                Dim hDiff As Double = dr("HeightDec") - Height

                ' Rows more than 5 taller get the jpof charge, and rows more than 0.125 wider get
                ' the cut cost. The cost is changed before import, so the output carries it.
                If hDiff > 5 Then
                    dr("cost") += jpof
                End If

                If wDiff > 0.125 Then
                    dr("cost") += cutcost
                End If

                add = True
                If Not IncludeLowStock Then
                    If dr("Available") <= 0 Then
                        add = False
                    End If
                End If
                If add Then
                    outTable.ImportRow(dr)
                End If
            End If


        Next
        outTable.AcceptChanges()
        Dim outDV As DataView = outTable.DefaultView
        outDV.Sort = "cost asc"
        ' An exact size match, outside override mode, returns only the exact rows, ignoring
        ' NumItems.
        If outTable.Select("WidthDec = " & Width & " and HeightDec = " & Height).Count > 0 And Not blnOverRide Then
            hasExact = True
        End If
        If hasExact Then
            outDV.RowFilter = "WidthDec = " & Width & " and HeightDec = " & Height
            Return outDV.ToTable
        Else
            ' The row count check is needed because CopyToDataTable throws on an empty sequence.
            ' Otherwise the NumItems cheapest rows are returned.
            If NumItems > 0 And outTable.Rows.Count > 0 Then
                Return outDV.ToTable().AsEnumerable().Take(NumItems).CopyToDataTable()
            Else
                Return outDV.ToTable
            End If
        End If
    End Function

    ''' <summary>
    ''' Hands a folder or address to the system's opener. Mono on Linux no longer passes these to
    ''' xdg-open itself (its Process.Start refuses them), so xdg-open is called when that happens.
    ''' </summary>
    Public Shared Sub OpenWithShell(target As String)
        Try
            System.Diagnostics.Process.Start(target)
        Catch ex As System.ComponentModel.Win32Exception When Environment.OSVersion.Platform = PlatformID.Unix
            ' Backslashes become slashes and the target is quoted for xdg-open.
            System.Diagnostics.Process.Start("xdg-open", """" & target.Replace("\"c, "/"c) & """")
        End Try
    End Sub

    Public Shared Sub Filter_InvDGV(ByRef dv As DataView, Optional strSearchBox As String = "", Optional strColor As String = Nothing)
        Dim colorfilter As String = ""
        Dim sizefilter As String = ""
        Dim searchfilter As String = ""
        If strColor IsNot Nothing Then
            ' Single quotes are doubled so they stay inside the RowFilter string literals.
            Dim colors As String = strColor.Replace("'", "''")
            colorfilter &= " or Color = '" & colors & "'"
        End If

        If strSearchBox.Length > 0 Then
            Dim safeSearch As String = strSearchBox.Replace("'", "''")
            searchfilter = "Color like '" & safeSearch & "'"
            If IsNumeric(strSearchBox) Then
                searchfilter &= " or Width = '" & safeSearch & "' or Height = '" & safeSearch & "'"
            End If

            colorfilter &= " or " & searchfilter
        End If

        ' The leading " or" is dropped. For colour Red and search 24 this gives "Color = 'Red' or
        ' Color like '24' or Width = '24' or Height = '24'". With neither input the filter is
        ' empty and every row shows.
        If colorfilter.StartsWith(" or") Then
            colorfilter = colorfilter.Remove(0, 3)
        End If

        dv.RowFilter = colorfilter
        dv.Sort = "Color asc, Widthdec asc, Heightdec asc"
    End Sub

End Class
