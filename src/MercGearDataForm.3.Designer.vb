Partial Class MercGearDataForm
    Inherits GUI.BaseDataForm

End Class
