Partial Public Class _2008dataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GLAcctsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_MayNull()
            Me(Me.tableGLAccts.Proj_Budg_MayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_JunNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_JunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_JunNull()
            Me(Me.tableGLAccts.Proj_Budg_JunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_JulNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_JulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_JulNull()
            Me(Me.tableGLAccts.Proj_Budg_JulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_AugNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_AugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_AugNull()
            Me(Me.tableGLAccts.Proj_Budg_AugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_SepNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_SepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_SepNull()
            Me(Me.tableGLAccts.Proj_Budg_SepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_OctNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_OctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_OctNull()
            Me(Me.tableGLAccts.Proj_Budg_OctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_NovNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_NovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_NovNull()
            Me(Me.tableGLAccts.Proj_Budg_NovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProj_Budg_DecNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Proj_Budg_DecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProj_Budg_DecNull()
            Me(Me.tableGLAccts.Proj_Budg_DecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_JanNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_JanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_JanNull()
            Me(Me.tableGLAccts.Hist_JanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_FebNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_FebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_FebNull()
            Me(Me.tableGLAccts.Hist_FebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_MarNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_MarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_MarNull()
            Me(Me.tableGLAccts.Hist_MarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_AprNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_AprColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_AprNull()
            Me(Me.tableGLAccts.Hist_AprColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_MayNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_MayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_MayNull()
            Me(Me.tableGLAccts.Hist_MayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_JunNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_JunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_JunNull()
            Me(Me.tableGLAccts.Hist_JunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_JulNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_JulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_JulNull()
            Me(Me.tableGLAccts.Hist_JulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_AugNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_AugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_AugNull()
            Me(Me.tableGLAccts.Hist_AugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_SepNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_SepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_SepNull()
            Me(Me.tableGLAccts.Hist_SepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_OctNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_OctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_OctNull()
            Me(Me.tableGLAccts.Hist_OctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_NovNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_NovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_NovNull()
            Me(Me.tableGLAccts.Hist_NovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHist_DecNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Hist_DecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHist_DecNull()
            Me(Me.tableGLAccts.Hist_DecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_Update_GenlNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Last_Update_GenlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_Update_GenlNull()
            Me(Me.tableGLAccts.Last_Update_GenlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_YTDNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_YTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_YTDNull()
            Me(Me.tableGLAccts.Prev_YTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_DateNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_DateNull()
            Me(Me.tableGLAccts.Prev_Budg_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_JanNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_JanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_JanNull()
            Me(Me.tableGLAccts.Prev_Budg_JanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_FebNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_FebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_FebNull()
            Me(Me.tableGLAccts.Prev_Budg_FebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_MarNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_MarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_MarNull()
            Me(Me.tableGLAccts.Prev_Budg_MarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_AprNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_AprColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_AprNull()
            Me(Me.tableGLAccts.Prev_Budg_AprColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_MayNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_MayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_MayNull()
            Me(Me.tableGLAccts.Prev_Budg_MayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_JunNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_JunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_JunNull()
            Me(Me.tableGLAccts.Prev_Budg_JunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_JulNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_JulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_JulNull()
            Me(Me.tableGLAccts.Prev_Budg_JulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_AugNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_AugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_AugNull()
            Me(Me.tableGLAccts.Prev_Budg_AugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_SepNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_SepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_SepNull()
            Me(Me.tableGLAccts.Prev_Budg_SepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_OctNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_OctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_OctNull()
            Me(Me.tableGLAccts.Prev_Budg_OctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_NovNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_NovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_NovNull()
            Me(Me.tableGLAccts.Prev_Budg_NovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Budg_DecNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Budg_DecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Budg_DecNull()
            Me(Me.tableGLAccts.Prev_Budg_DecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_UpdateNull()
            Me(Me.tableGLAccts.Prev_Hist_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_JanNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_JanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_JanNull()
            Me(Me.tableGLAccts.Prev_Hist_JanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_FebNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_FebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_FebNull()
            Me(Me.tableGLAccts.Prev_Hist_FebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_MarNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_MarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_MarNull()
            Me(Me.tableGLAccts.Prev_Hist_MarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_AprNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_AprColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_AprNull()
            Me(Me.tableGLAccts.Prev_Hist_AprColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_MayNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_MayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_MayNull()
            Me(Me.tableGLAccts.Prev_Hist_MayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_JunNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_JunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_JunNull()
            Me(Me.tableGLAccts.Prev_Hist_JunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_JulNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_JulColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_JulNull()
            Me(Me.tableGLAccts.Prev_Hist_JulColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_AugNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_AugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_AugNull()
            Me(Me.tableGLAccts.Prev_Hist_AugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_SepNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_SepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_SepNull()
            Me(Me.tableGLAccts.Prev_Hist_SepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_OctNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_OctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_OctNull()
            Me(Me.tableGLAccts.Prev_Hist_OctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_NovNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_NovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_NovNull()
            Me(Me.tableGLAccts.Prev_Hist_NovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Hist_DecNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Hist_DecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Hist_DecNull()
            Me(Me.tableGLAccts.Prev_Hist_DecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeaderNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.HeaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeaderNull()
            Me(Me.tableGLAccts.HeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubtotalNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.SubtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubtotalNull()
            Me(Me.tableGLAccts.SubtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableGLAccts.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperatingNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.OperatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOperatingNull()
            Me(Me.tableGLAccts.OperatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.NetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetNull()
            Me(Me.tableGLAccts.NetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPotentialNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.PotentialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPotentialNull()
            Me(Me.tableGLAccts.PotentialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefaultCashNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.DefaultCashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefaultCashNull()
            Me(Me.tableGLAccts.DefaultCashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_UpdateNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Date_UpdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_UpdateNull()
            Me(Me.tableGLAccts.Date_UpdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdated_byNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Updated_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdated_byNull()
            Me(Me.tableGLAccts.Updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrev_Start_BalNull() As Boolean
            Return Me.IsNull(Me.tableGLAccts.Prev_Start_BalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrev_Start_BalNull()
            Me(Me.tableGLAccts.Prev_Start_BalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MICRRow
        Inherits Global.System.Data.DataRow
        
        Private tableMICR As MICRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMICR = CType(Me.Table,MICRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMICR.Group_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMICR.Group_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Account() As String
            Get
                Return CType(Me(Me.tableMICR.AccountColumn),String)
            End Get
            Set
                Me(Me.tableMICR.AccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Acct_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Name' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Acct_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Name1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Acct_Name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Name1' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Acct_Name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Acct_Addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Addr1' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Acct_Addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_Addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Acct_Addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_Addr2' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Acct_Addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acct_MISC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Acct_MISCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acct_MISC' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Acct_MISCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bank_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMICR.Bank_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bank_Name' in table 'MICR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMICR.Bank_NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
