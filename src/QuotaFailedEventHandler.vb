' Event handler signature taking the sender and quota-check event arguments, following the
' standard .NET event pattern.
Imports RendaVik.MachPanel.DataModels.Models.QuotaCheck
Public Delegate Sub QuotaFailedEventHandler(ByVal sender As Object, ByVal e As QuotaCheckEventArgs)
