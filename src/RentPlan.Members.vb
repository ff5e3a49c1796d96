Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

#Region " メンバー変数 "
#End Region

End Class
