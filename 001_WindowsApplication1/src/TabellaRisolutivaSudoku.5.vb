Partial Public Class TabellaRisolutivaSudoku
  Inherits System.Windows.Forms.Form

End Class
