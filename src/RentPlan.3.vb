Imports GrapeCity.Win.ElTabelle
Imports System.Data.SqlClient
Imports GrapeCity.Win.Input


Partial Public Class RentPlan
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "



#End Region

End Class
