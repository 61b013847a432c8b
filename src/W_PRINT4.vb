Partial Class W_PRINT4
    Partial Class eleW_PRINT4DataTable

    End Class

End Class
