'The layer between SuperBaseBO and the project's BOs. It adds no FillByPrimaryKey, so
'SuperBaseBO's runs when a BO is filled through a BaseBO variable.
Partial Public Class BaseBO

End Class
