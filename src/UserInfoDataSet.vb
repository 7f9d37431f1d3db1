''' <summary>
''' The data set that the user-check web service returns from CheckUser (com.talmenex.www and
''' com.zalravel.www). Its tables and rows come with the service's reply.
''' </summary>
Public Class UserInfoDataSet
    Inherits Global.System.Data.DataSet
End Class
