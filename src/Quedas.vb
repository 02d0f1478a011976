Module Quedas
    Function Num_quedas(ByVal Var_Quedas1, ByVal Var_Quedas2, ByVal Var_Quedas3) As Single
        Dim Q As Single = CSng(Var_Quedas1)
        Dim H As Single = CSng(Var_Quedas2)
        Dim B As Single = CSng(Var_Quedas3)
        Dim q_unit As Single

        'Número de queda D = q²/(g·H³), com q = Q/B
        q_unit = Q / B
        Return q_unit ^ 2 / (9.81 * H ^ 3)
    End Function

    Function Compr_queda(ByVal Var_Quedas1, ByVal Var_Quedas2) As Single
        Dim D As Single = CSng(Var_Quedas1)
        Dim H As Single = CSng(Var_Quedas2)

        'Comprimento de queda Ld = 4,30·D^0,27·H
        Return 4.3 * D ^ 0.27 * H
    End Function

    Function Prof_anterior_queda(ByVal Var_Quedas1, ByVal Var_Quedas2) As Single
        Dim D As Single = CSng(Var_Quedas1)
        Dim H As Single = CSng(Var_Quedas2)

        'Profundidade do colchão sob a lâmina Yp = 1,00·D^0,22·H
        Return 1.0 * D ^ 0.22 * H
    End Function

    Function Prof_posterior_queda(ByVal Var_Quedas1, ByVal Var_Quedas2) As Single
        Dim D As Single = CSng(Var_Quedas1)
        Dim H As Single = CSng(Var_Quedas2)

        'Profundidade no pé da queda Y1 = 0,54·D^0,425·H
        Return 0.54 * D ^ 0.425 * H
    End Function

    Function Prof_conjugada_queda(ByVal Var_Quedas1, ByVal Var_Quedas2) As Single
        Dim D As Single = CSng(Var_Quedas1)
        Dim H As Single = CSng(Var_Quedas2)

        'Profundidade a jusante do ressalto Y2 = 1,66·D^0,27·H
        Return 1.66 * D ^ 0.27 * H
    End Function

End Module
