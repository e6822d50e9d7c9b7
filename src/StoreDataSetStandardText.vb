Partial Public Class StoreDataSetStandardText

   Partial Public Class Bodytext1DataTable

      
   End Class

   Partial Public Class Bodytext2DataTable

      
   End Class

   Partial Public Class Bodytext3DataTable

      
   End Class

   Partial Public Class Bodytext4DataTable


   End Class


End Class
