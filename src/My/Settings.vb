Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' 既定値のままの設定も既定値で書き込む。XmlSerializerで書けない値(StateDefBakのRadioButton)は空で書き込み、メモリ上の値は残す
        ''' </summary>
        Public Overrides Sub Save()
            Dim Unwritable As New Dictionary(Of String, Object)
            For Each Value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                ' Assigning the value to itself clears its default state and marks it dirty, so
                ' the base Save writes it.
                Value.PropertyValue = Value.PropertyValue
                Try
                    ' Reading SerializedValue serializes the value now, so a value that cannot be
                    ' written throws here rather than during the base Save.
                    Dim Serialized = Value.SerializedValue
                Catch ex As InvalidOperationException
                    Unwritable.Add(Value.Name, Value.PropertyValue)
                    Value.PropertyValue = Nothing
                End Try
            Next
            MyBase.Save()
            ' This runs after MyBase.Save, because restoring the values sooner would make the
            ' write throw again.
            For Each Name In Unwritable.Keys
                PropertyValues(Name).PropertyValue = Unwritable(Name)
            Next
        End Sub

    End Class
End Namespace
