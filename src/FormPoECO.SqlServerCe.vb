Option Strict Off
Option Explicit On

Imports System.Data.SqlServerCe

Partial Public Class FormPoECO
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

End Class
