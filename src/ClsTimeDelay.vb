Option Strict Off
Option Explicit On

'time delays used throughout the program
Friend Class ClsTimeDelay
End Class
