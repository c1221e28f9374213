Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TableDivision.TablesDivision
        End Sub

    End Class

End Namespace
