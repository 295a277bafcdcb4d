Partial Class onOffBTN
    Inherits System.Windows.Forms.CheckBox

End Class
