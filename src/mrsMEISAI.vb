Option Strict Off
Option Explicit On

Partial Public Class mrsMEISAI

End Class
