' Prepares the shared command com2 to update one recipe row matched by its code. It sets thirteen
' columns from named placeholders, creates one typed parameter for each placeholder and attaches
' them all to com2. No values are filled in and nothing is executed here, so a caller must set
' each parameter's Value and then run com2.
Partial Public Class new_recipe_food
    Inherits System.Windows.Forms.Form

    Function save_recipe()
        ' The where clause on code limits the update to rows with that code; if no row matches,
        ' nothing changes.
        com2.CommandText = "update recipe set " & _
       " category = @category " & _
      " , " & "title = @title " & _
      " , " & "issub = @issub " & _
      " , " & "pic = @pic " & _
      " , " & "crdate = @crdate " & _
      " , " & "preparation = @preparation " & _
      " , " & "portions = @portions " & _
      " , " & "profit_margin = @profit_margin " & _
      " , " & "portion_extra_cost = @portion_extra_cost " & _
      " , " & "video_url = @video_url " & _
      " , " & "portion_calc_cost = @portion_calc_cost " & _
      " , " & "sell_price = @sell_price " & _
      " , " & "fccode2 = @fccode2 " & _
            " where " & _
      "code = @code "

        ' Each parameter gets only a name and a SqlDbType here, with no size or value.
        Dim Category As New System.Data.SqlServerCe.SqlCeParameter("category", System.Data.SqlDbType.VarChar)

        Dim Title As New System.Data.SqlServerCe.SqlCeParameter("title", System.Data.SqlDbType.VarChar)
        Dim Issub As New System.Data.SqlServerCe.SqlCeParameter("issub", System.Data.SqlDbType.Bit)
        ' The Image type holds binary data, so pic must be given bytes.
        Dim Pic As New System.Data.SqlServerCe.SqlCeParameter("pic", System.Data.SqlDbType.Image)
        Dim Crdate As New System.Data.SqlServerCe.SqlCeParameter("crdate", System.Data.SqlDbType.DateTime)
        Dim Preparation As New System.Data.SqlServerCe.SqlCeParameter("preparation", System.Data.SqlDbType.VarChar)
        Dim Portions As New System.Data.SqlServerCe.SqlCeParameter("portions", System.Data.SqlDbType.Int)
        ' Profit margin, extra cost, calculated cost and sell price all use Real, a
        ' single-precision floating-point type.
        Dim Profit_margin As New System.Data.SqlServerCe.SqlCeParameter("profit_margin", System.Data.SqlDbType.Real)
        Dim Portion_extra_cost As New System.Data.SqlServerCe.SqlCeParameter("portion_extra_cost", System.Data.SqlDbType.Real)
        Dim Video_url As New System.Data.SqlServerCe.SqlCeParameter("video_url", System.Data.SqlDbType.VarChar)
        Dim Portion_calc_cost As New System.Data.SqlServerCe.SqlCeParameter("portion_calc_cost", System.Data.SqlDbType.Real)
        Dim Sell_price As New System.Data.SqlServerCe.SqlCeParameter("sell_price", System.Data.SqlDbType.Real)
        Dim Fccode2 As New System.Data.SqlServerCe.SqlCeParameter("fccode2", System.Data.SqlDbType.VarChar)
        Dim Code As New System.Data.SqlServerCe.SqlCeParameter("code", System.Data.SqlDbType.VarChar)
        ' The parameters are appended to com2's existing Parameters collection.
        com2.Parameters.Add(Category)
        com2.Parameters.Add(Title)
        com2.Parameters.Add(Issub)
        com2.Parameters.Add(Pic)
        com2.Parameters.Add(Crdate)
        com2.Parameters.Add(Preparation)
        com2.Parameters.Add(Portions)
        com2.Parameters.Add(Profit_margin)
        com2.Parameters.Add(Portion_extra_cost)
        com2.Parameters.Add(Portion_calc_cost)
        com2.Parameters.Add(Video_url)
        com2.Parameters.Add(Sell_price)
        com2.Parameters.Add(Fccode2)
        ' Code is the key for the where clause rather than a column that is updated.
        com2.Parameters.Add(Code)


    End Function
  
End Class
