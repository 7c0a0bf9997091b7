''' <summary>
''' Hands the ids of the practitioner and its address from frmHCPMainGrid.ViewRecord to
''' frmHCPAdd_Load.
''' </summary>
Module HCPDll_Variables
    Public xHCPID As Long
    Public xHCPAddressID As Long
End Module
