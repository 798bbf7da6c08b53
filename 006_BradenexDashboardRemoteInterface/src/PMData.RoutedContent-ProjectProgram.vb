Partial Class PMData
    Partial Class RoutedContentDataTable
    End Class

    Partial Class ProjectProgramDataTable
    End Class

End Class
