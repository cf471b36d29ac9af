' Contract exposing three read-write integer identifiers: customer, company and workflow type.
Imports RendaVik.MachPanel.BusinessObjects.Workflows

Public Interface IWorkflowUserControl
    Property CustomerId As Integer
    Property CompanyId As Integer
    Property WorkflowTypeId As Integer
End Interface
