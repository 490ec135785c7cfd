Partial Class AccountManagers
End Class
