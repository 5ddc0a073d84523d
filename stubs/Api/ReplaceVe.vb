' Part of the replacement for drabeDex's web API server: ReplaceVe (equipment replacement history).
Class ReplaceVeRoutes
    Inherits Resource

    Public Overrides Sub Register(a As ApiServer)
        a.Map("POST", "ReplaceVe/addReplaceVe", Function(r) r.Add("replaceVe"))
    End Sub
End Class
