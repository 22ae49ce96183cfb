Partial Public Class MJUCS_mapping

End Class
