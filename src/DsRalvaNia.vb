Partial Class dsRalvaNia

    Partial Class T_YardG2T0DataTable

    End Class

    Partial Class T_YardG2T1DataTable

    End Class
End Class
