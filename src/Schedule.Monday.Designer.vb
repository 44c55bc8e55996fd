Partial Class Schedule
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        CType(Me.NumericUpDown211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown280, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.NumericUpDown281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown284, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown350, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.NumericUpDown351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown399, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown420, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.NumericUpDown421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown422, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown423, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown424, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown426, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown434, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown435, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown437, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown438, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown439, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown440, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown441, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown444, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown445, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown450, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown462, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown473, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown475, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown476, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown477, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown478, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown479, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown490, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Controls.Add(Me.Button7)
        Me.GroupBox7.Controls.Add(Me.Button6)
        Me.GroupBox7.Controls.Add(Me.Button5)
        Me.GroupBox7.Controls.Add(Me.Button3)
        Me.GroupBox7.Controls.Add(Me.TabControl1)
        Me.GroupBox7.Location = New System.Drawing.Point(7, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(583, 457)
        Me.GroupBox7.TabIndex = 116
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Schedule"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(512, 413)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 30)
        Me.Button1.TabIndex = 117
        Me.Button1.Text = "Help"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(311, 413)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(60, 30)
        Me.Button7.TabIndex = 118
        Me.Button7.Text = "Reset"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(108, 413)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(96, 30)
        Me.Button6.TabIndex = 117
        Me.Button6.Text = "Get schedule"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(208, 413)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(97, 30)
        Me.Button5.TabIndex = 116
        Me.Button5.Text = "Delete schedule"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(9, 413)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(96, 30)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Set schedule"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(9, 20)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(567, 383)
        Me.TabControl1.TabIndex = 114
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.NumericUpDown57)
        Me.TabPage1.Controls.Add(Me.NumericUpDown58)
        Me.TabPage1.Controls.Add(Me.NumericUpDown59)
        Me.TabPage1.Controls.Add(Me.NumericUpDown60)
        Me.TabPage1.Controls.Add(Me.NumericUpDown61)
        Me.TabPage1.Controls.Add(Me.NumericUpDown62)
        Me.TabPage1.Controls.Add(Me.NumericUpDown63)
        Me.TabPage1.Controls.Add(Me.CheckBox41)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.NumericUpDown64)
        Me.TabPage1.Controls.Add(Me.NumericUpDown65)
        Me.TabPage1.Controls.Add(Me.NumericUpDown66)
        Me.TabPage1.Controls.Add(Me.NumericUpDown67)
        Me.TabPage1.Controls.Add(Me.NumericUpDown68)
        Me.TabPage1.Controls.Add(Me.NumericUpDown69)
        Me.TabPage1.Controls.Add(Me.NumericUpDown70)
        Me.TabPage1.Controls.Add(Me.CheckBox42)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.NumericUpDown29)
        Me.TabPage1.Controls.Add(Me.NumericUpDown30)
        Me.TabPage1.Controls.Add(Me.NumericUpDown31)
        Me.TabPage1.Controls.Add(Me.NumericUpDown32)
        Me.TabPage1.Controls.Add(Me.NumericUpDown33)
        Me.TabPage1.Controls.Add(Me.NumericUpDown34)
        Me.TabPage1.Controls.Add(Me.NumericUpDown35)
        Me.TabPage1.Controls.Add(Me.CheckBox37)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.NumericUpDown36)
        Me.TabPage1.Controls.Add(Me.NumericUpDown37)
        Me.TabPage1.Controls.Add(Me.NumericUpDown38)
        Me.TabPage1.Controls.Add(Me.NumericUpDown39)
        Me.TabPage1.Controls.Add(Me.NumericUpDown40)
        Me.TabPage1.Controls.Add(Me.NumericUpDown41)
        Me.TabPage1.Controls.Add(Me.NumericUpDown42)
        Me.TabPage1.Controls.Add(Me.CheckBox38)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.NumericUpDown43)
        Me.TabPage1.Controls.Add(Me.NumericUpDown44)
        Me.TabPage1.Controls.Add(Me.NumericUpDown45)
        Me.TabPage1.Controls.Add(Me.NumericUpDown46)
        Me.TabPage1.Controls.Add(Me.NumericUpDown47)
        Me.TabPage1.Controls.Add(Me.NumericUpDown48)
        Me.TabPage1.Controls.Add(Me.NumericUpDown49)
        Me.TabPage1.Controls.Add(Me.CheckBox39)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.NumericUpDown50)
        Me.TabPage1.Controls.Add(Me.NumericUpDown51)
        Me.TabPage1.Controls.Add(Me.NumericUpDown52)
        Me.TabPage1.Controls.Add(Me.NumericUpDown53)
        Me.TabPage1.Controls.Add(Me.NumericUpDown54)
        Me.TabPage1.Controls.Add(Me.NumericUpDown55)
        Me.TabPage1.Controls.Add(Me.NumericUpDown56)
        Me.TabPage1.Controls.Add(Me.CheckBox40)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.NumericUpDown15)
        Me.TabPage1.Controls.Add(Me.NumericUpDown16)
        Me.TabPage1.Controls.Add(Me.NumericUpDown17)
        Me.TabPage1.Controls.Add(Me.NumericUpDown18)
        Me.TabPage1.Controls.Add(Me.NumericUpDown19)
        Me.TabPage1.Controls.Add(Me.NumericUpDown20)
        Me.TabPage1.Controls.Add(Me.NumericUpDown21)
        Me.TabPage1.Controls.Add(Me.CheckBox35)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.NumericUpDown22)
        Me.TabPage1.Controls.Add(Me.NumericUpDown23)
        Me.TabPage1.Controls.Add(Me.NumericUpDown24)
        Me.TabPage1.Controls.Add(Me.NumericUpDown25)
        Me.TabPage1.Controls.Add(Me.NumericUpDown26)
        Me.TabPage1.Controls.Add(Me.NumericUpDown27)
        Me.TabPage1.Controls.Add(Me.NumericUpDown28)
        Me.TabPage1.Controls.Add(Me.CheckBox36)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.NumericUpDown8)
        Me.TabPage1.Controls.Add(Me.NumericUpDown9)
        Me.TabPage1.Controls.Add(Me.NumericUpDown10)
        Me.TabPage1.Controls.Add(Me.NumericUpDown11)
        Me.TabPage1.Controls.Add(Me.NumericUpDown12)
        Me.TabPage1.Controls.Add(Me.NumericUpDown13)
        Me.TabPage1.Controls.Add(Me.NumericUpDown14)
        Me.TabPage1.Controls.Add(Me.CheckBox34)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.NumericUpDown7)
        Me.TabPage1.Controls.Add(Me.NumericUpDown6)
        Me.TabPage1.Controls.Add(Me.NumericUpDown5)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.NumericUpDown4)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.NumericUpDown3)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.NumericUpDown2)
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.CheckBox33)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(559, 357)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Monday"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.Location = New System.Drawing.Point(485, 322)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown57.TabIndex = 221
        Me.NumericUpDown57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Location = New System.Drawing.Point(411, 322)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown58.TabIndex = 220
        Me.NumericUpDown58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Location = New System.Drawing.Point(342, 322)
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown59.TabIndex = 219
        Me.NumericUpDown59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.Location = New System.Drawing.Point(271, 321)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown60.TabIndex = 218
        Me.NumericUpDown60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown61
        '
        Me.NumericUpDown61.Location = New System.Drawing.Point(195, 322)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown61.TabIndex = 217
        Me.NumericUpDown61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown62
        '
        Me.NumericUpDown62.Location = New System.Drawing.Point(125, 322)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown62.TabIndex = 215
        Me.NumericUpDown62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown63
        '
        Me.NumericUpDown63.Location = New System.Drawing.Point(54, 321)
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown63.TabIndex = 214
        Me.NumericUpDown63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(19, 324)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox41.TabIndex = 213
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(8, 316)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(543, 33)
        Me.Label23.TabIndex = 216
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown64
        '
        Me.NumericUpDown64.Location = New System.Drawing.Point(485, 290)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown64.TabIndex = 212
        Me.NumericUpDown64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown65
        '
        Me.NumericUpDown65.Location = New System.Drawing.Point(411, 290)
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown65.TabIndex = 211
        Me.NumericUpDown65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown66
        '
        Me.NumericUpDown66.Location = New System.Drawing.Point(342, 290)
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown66.TabIndex = 210
        Me.NumericUpDown66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown67
        '
        Me.NumericUpDown67.Location = New System.Drawing.Point(271, 289)
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown67.TabIndex = 209
        Me.NumericUpDown67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown68
        '
        Me.NumericUpDown68.Location = New System.Drawing.Point(195, 290)
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.NumericUpDown68.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown68.TabIndex = 208
        Me.NumericUpDown68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown69
        '
        Me.NumericUpDown69.Location = New System.Drawing.Point(125, 290)
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown69.Name = "NumericUpDown69"
        Me.NumericUpDown69.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown69.TabIndex = 206
        Me.NumericUpDown69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown70
        '
        Me.NumericUpDown70.Location = New System.Drawing.Point(54, 289)
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.NumericUpDown70.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown70.TabIndex = 205
        Me.NumericUpDown70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(19, 292)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox42.TabIndex = 204
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(8, 284)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(543, 33)
        Me.Label30.TabIndex = 207
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.Location = New System.Drawing.Point(485, 259)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown29.TabIndex = 203
        Me.NumericUpDown29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.Location = New System.Drawing.Point(411, 259)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown30.TabIndex = 202
        Me.NumericUpDown30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(342, 259)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown31.TabIndex = 201
        Me.NumericUpDown31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(271, 258)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown32.TabIndex = 200
        Me.NumericUpDown32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.Location = New System.Drawing.Point(195, 259)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown33.TabIndex = 199
        Me.NumericUpDown33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.Location = New System.Drawing.Point(125, 259)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown34.TabIndex = 197
        Me.NumericUpDown34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Location = New System.Drawing.Point(54, 258)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown35.TabIndex = 196
        Me.NumericUpDown35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(19, 261)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox37.TabIndex = 195
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(8, 253)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(543, 33)
        Me.Label19.TabIndex = 198
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Location = New System.Drawing.Point(485, 227)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown36.TabIndex = 194
        Me.NumericUpDown36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.Location = New System.Drawing.Point(411, 227)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown37.TabIndex = 193
        Me.NumericUpDown37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.Location = New System.Drawing.Point(342, 227)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown38.TabIndex = 192
        Me.NumericUpDown38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Location = New System.Drawing.Point(271, 226)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown39.TabIndex = 191
        Me.NumericUpDown39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Location = New System.Drawing.Point(195, 227)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown40.TabIndex = 190
        Me.NumericUpDown40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.Location = New System.Drawing.Point(125, 227)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown41.TabIndex = 188
        Me.NumericUpDown41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.Location = New System.Drawing.Point(54, 226)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown42.TabIndex = 187
        Me.NumericUpDown42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(19, 229)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox38.TabIndex = 186
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(8, 221)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(543, 33)
        Me.Label20.TabIndex = 189
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Location = New System.Drawing.Point(485, 195)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown43.TabIndex = 185
        Me.NumericUpDown43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Location = New System.Drawing.Point(411, 195)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown44.TabIndex = 184
        Me.NumericUpDown44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Location = New System.Drawing.Point(342, 195)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown45.TabIndex = 183
        Me.NumericUpDown45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.Location = New System.Drawing.Point(271, 194)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown46.TabIndex = 182
        Me.NumericUpDown46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.Location = New System.Drawing.Point(195, 195)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown47.TabIndex = 181
        Me.NumericUpDown47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Location = New System.Drawing.Point(125, 195)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown48.TabIndex = 179
        Me.NumericUpDown48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Location = New System.Drawing.Point(54, 194)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown49.TabIndex = 178
        Me.NumericUpDown49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(19, 197)
        Me.CheckBox39.Name = "CheckBox39"
        End Sub
    End Class
