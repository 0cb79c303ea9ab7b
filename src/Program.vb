Imports System.Configuration

''' <summary>
''' 程序启动：打开设置中的会员数据库，并取本工作站的操作员编号。
''' </summary>
Public Class Program
    ''' <summary>
    ''' Must run before anything uses pubDb or userNo; both are read from the application's
    ''' configuration file.
    ''' </summary>
    Public Shared Sub Startup()
        pubDb = New Database(ConfigurationManager.ConnectionStrings("hyglxt").ConnectionString)
        userNo = ConfigurationManager.AppSettings("userNo")
    End Sub
End Class
