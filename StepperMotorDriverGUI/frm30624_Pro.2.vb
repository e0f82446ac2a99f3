Imports Stepper_Motor_Driver_GUI.SPIwork
Imports Stepper_Motor_Driver_GUI.CANworkPT
Imports Stepper_Motor_Driver_GUI.GlobalConstants
Imports System.Threading
Imports Interfaces
Imports Ports

Partial Public Class frm30624_Pro
    Inherits System.Windows.Forms.Form
    Implements IHost

End Class 'frm30624_Pro
