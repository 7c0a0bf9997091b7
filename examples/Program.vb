''' <summary>
''' The host's part: shows the practitioners grid, view-only when started with the argument
''' ViewOnly.
''' </summary>
Module Program
    Sub Main(ByVal args As String())
        ' Set before anything reads the principal, so that My.User.Name is the machine's user.
        AppDomain.CurrentDomain.SetPrincipalPolicy(Security.Principal.PrincipalPolicy.WindowsPrincipal)
        Application.EnableVisualStyles()
        Dim grid As New HCPdll.frmHCPMainGrid
        If args.Length > 0 AndAlso args(0) = "ViewOnly" Then grid.Tag = "ViewOnly"
        Application.Run(grid)
    End Sub
End Module
