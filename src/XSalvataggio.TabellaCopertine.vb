Partial Class XSalvataggio


    Partial Class CopertineDataTable

    End Class

End Class
