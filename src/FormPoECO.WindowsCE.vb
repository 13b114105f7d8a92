Option Strict On
Option Explicit On 

Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.WindowsCE.Forms

Partial Public Class FormPoECO
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで必要です。"

#End Region

End Class
