' Declares thirty PictureBox controls, numbered 1138 through 1167, as Friend WithEvents fields of
' the game form, so any handler in the class with a Handles clause naming one of them is attached
' to whatever control is assigned to that field.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reassigning a WithEvents field unhooks its Handles-clause handlers from the old PictureBox
    ''' and hooks them to the new one; a Nothing value leaves no handlers attached.
    ''' </summary>
    Friend WithEvents PictureBoxField1138 As PictureBox
    Friend WithEvents PictureBoxField1139 As PictureBox
    Friend WithEvents PictureBoxField1140 As PictureBox
    Friend WithEvents PictureBoxField1141 As PictureBox
    Friend WithEvents PictureBoxField1142 As PictureBox
    Friend WithEvents PictureBoxField1143 As PictureBox
    Friend WithEvents PictureBoxField1144 As PictureBox
    Friend WithEvents PictureBoxField1145 As PictureBox
    Friend WithEvents PictureBoxField1146 As PictureBox
    Friend WithEvents PictureBoxField1147 As PictureBox
    Friend WithEvents PictureBoxField1148 As PictureBox
    Friend WithEvents PictureBoxField1149 As PictureBox
    Friend WithEvents PictureBoxField1150 As PictureBox
    Friend WithEvents PictureBoxField1151 As PictureBox
    Friend WithEvents PictureBoxField1152 As PictureBox
    Friend WithEvents PictureBoxField1153 As PictureBox
    Friend WithEvents PictureBoxField1154 As PictureBox
    Friend WithEvents PictureBoxField1155 As PictureBox
    Friend WithEvents PictureBoxField1156 As PictureBox
    Friend WithEvents PictureBoxField1157 As PictureBox
    Friend WithEvents PictureBoxField1158 As PictureBox
    Friend WithEvents PictureBoxField1159 As PictureBox
    Friend WithEvents PictureBoxField1160 As PictureBox
    Friend WithEvents PictureBoxField1161 As PictureBox
    Friend WithEvents PictureBoxField1162 As PictureBox
    Friend WithEvents PictureBoxField1163 As PictureBox
    Friend WithEvents PictureBoxField1164 As PictureBox
    Friend WithEvents PictureBoxField1165 As PictureBox
    Friend WithEvents PictureBoxField1166 As PictureBox
    ''' <summary>
    ''' The numbers exist only in the names: no array or collection over these fields is declared
    ''' here.
    ''' </summary>
    Friend WithEvents PictureBoxField1167 As PictureBox

End Class
