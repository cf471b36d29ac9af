' Event arguments that pass one DataTable to handlers through a public field.
Imports Microsoft.VisualBasic

Public Class QuotaCheckEventArgs
	Inherits EventArgs

	''' <summary>
	''' Holds Nothing until the code raising the event assigns it.
	''' </summary>
	Public FailedResources As DataTable

End Class
