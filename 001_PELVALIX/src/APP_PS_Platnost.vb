Imports PELVALIX.GlobalDataContext

Partial Public Class APP_PS_PLATNOST


End Class
