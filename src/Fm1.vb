Partial Public Class Fm1
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "

#End Region

End Class
