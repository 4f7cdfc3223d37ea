Partial Public Class planner
    Inherits System.Windows.Forms.Form

End Class
