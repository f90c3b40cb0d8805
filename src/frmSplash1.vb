Option Strict Off
Option Explicit On
Friend Class frmSplash1
	' Start screen: Sub Main shows it while the command file and the databases are read, writes
	' the licence line into lblLicenseTo, then closes it before MDIDGI is shown.
End Class
