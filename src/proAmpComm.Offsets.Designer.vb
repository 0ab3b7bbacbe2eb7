Partial Class proAmpComm

    Friend WithEvents btnSend8 As Button
    Friend WithEvents btnSendAll As Button
    Friend WithEvents upDnOffset1 As NumericUpDown
    Friend WithEvents Label24 As Label
    Friend WithEvents btnOffset1 As Button
    Friend WithEvents btnOffset2 As Button
    Friend WithEvents upDnOffset2 As NumericUpDown
    Friend WithEvents btnOffset3 As Button
    Friend WithEvents upDnOffset3 As NumericUpDown
    Friend WithEvents btnOffset4 As Button
    Friend WithEvents upDnOffset4 As NumericUpDown
    Friend WithEvents btnOffset5 As Button
    Friend WithEvents upDnOffset5 As NumericUpDown
    Friend WithEvents btnOffset6 As Button
    Friend WithEvents upDnOffset6 As NumericUpDown
    Friend WithEvents btnOffset7 As Button
    Friend WithEvents upDnOffset7 As NumericUpDown
    Friend WithEvents btnOffset8 As Button
    Friend WithEvents upDnOffset8 As NumericUpDown
    Public WithEvents ComboGain1 As ComboBox
    Friend WithEvents msTimer As Timer
    Friend WithEvents btnUpdateAudio As Button

    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents GroupBox17 As GroupBox
End Class
