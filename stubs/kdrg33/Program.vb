' Stand-in for kdrg33.exe, the payer's acute-care DRG grouper that modDRG runs with Shell: reads the
' fixed-width record from kdrg33.in (current folder) and writes it back to kdrg33.out with MDC (284-286),
' ADRG (287-290), PCCL (291), DRG code (292-297), version (298-305) and a message filled in.
' Rule: the main diagnosis (skCode 1) picks one of the seven DRG-paid surgery groups; PCCL is the number
' of other diagnoses (at most 4); the last digit is 1 for a stay over 7 days. DRG = ADRG & PCCL & that
' digit. An unknown main diagnosis answers error code 900001.
Module Program
    Sub Main()
        Dim rec = IO.File.ReadAllLines("kdrg33.in")(0).PadRight(305).Substring(0, 305)
        Dim main = Trim(Mid(rec, 34, 6)), mdc = "000", adrg = "    ", msg = ""
        For Each g In {"H25 H26 H28=02C051", "J35=03D111", "K35 K36 K37=06G081", "K40 K41 K42=06G091",
                       "K60 K61 K62 K64=06G101", "O=14O011", "D25 D26 N80 N81 N83 N84 N85=13N041"}
            If Split(g, "=")(0).Split(" "c).Any(Function(p) main <> "" AndAlso main.StartsWith(p)) Then
                mdc = "0" & Mid(g, InStr(g, "=") + 1, 2) : adrg = Mid(g, InStr(g, "=") + 3, 4)
            End If
        Next
        Dim pccl = Math.Min(4, Enumerable.Range(1, 9).Count(Function(i) Trim(Mid(rec, 34 + i * 6, 6)) <> ""))
        Dim drg = If(adrg.Trim() = "", "900001", adrg & pccl & If(Val(Mid(rec, 30, 3)) > 7, "1", "0"))
        If adrg.Trim() = "" Then msg = "주진단 분류 불가: " & main
        IO.File.WriteAllText("kdrg33.tmp", Left(rec, 283) & mdc & adrg & pccl & drg & "KDRG 3.3" & msg & vbCrLf)
        IO.File.Delete("kdrg33.out")
        IO.File.Move("kdrg33.tmp", "kdrg33.out")
    End Sub
End Module
