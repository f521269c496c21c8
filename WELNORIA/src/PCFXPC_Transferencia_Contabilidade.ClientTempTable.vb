' Creates an empty temporary table at a base path after deleting any leftover table and index,
' then reopens it exclusively to tag T_CODI, and closes it.
Imports Apollo.ApolloAPI
Imports System.IO

Partial Public Class PCFXPC_Transferencia_Contabilidade
    Inherits System.Windows.Forms.Form

    Function xCriaTempFile3_T(ByRef w_file As String)
        Dim vFile3 As String
        Dim CodEmp As Object

        ' File.Delete raises no error for an absent file, so a first run proceeds.
        File.Delete(w_file & ".DBF")
        vFile3 = w_file & ".CDX"
        File.Delete(vFile3)

        'Cria dbf temporario
        CodEmp = sx_CreateNew(w_file & ".DBF", "Tmp", SDEFOX, 11)
        Call sx_CreateField("T_NREG", "C", 1, 0)
        ' One-character F columns separate the data columns in each record.
        Call sx_CreateField("F01", "C", 1, 0)
        Call sx_CreateField("T_CODI", "C", 9, 0)
        Call sx_CreateField("F02", "C", 1, 0)
        Call sx_CreateField("T_DATE", "C", 8, 0)
        Call sx_CreateField("F03", "C", 1, 0)
        Call sx_CreateField("T_CLI", "C", 12, 0)
        Call sx_CreateField("F04", "C", 1, 0)
        Call sx_CreateField("T_FOR", "C", 12, 0)
        Call sx_CreateField("F05", "C", 1, 0)
        Call sx_CreateField("T_LET", "C", 12, 0)
        Call sx_CreateExec()
        Call sx_Close()
        CodEmp = sx_Use(w_file, "KEY1", OPEN_EXCLUSIVE, SDEFOX)
        ' The tag is built in the .CDX path deleted above.
        CodEmp = sx_IndexTag(vFile3, "KEY1", "T_CODI")
        Call sx_Close()
    End Function

End Class
