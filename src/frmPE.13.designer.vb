Partial Class frmPE
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.PE249.Margin = New System.Windows.Forms.Padding(4)
        Me.PE249.Name = "PE249"
        Me.PE249.Size = New System.Drawing.Size(57, 23)
        Me.PE249.TabIndex = 3249
        Me.PE249.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE043
        '
        Me.PE043.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE043.Location = New System.Drawing.Point(1340, 288)
        Me.PE043.Margin = New System.Windows.Forms.Padding(4)
        Me.PE043.Name = "PE043"
        Me.PE043.Size = New System.Drawing.Size(57, 23)
        Me.PE043.TabIndex = 3043
        Me.PE043.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE045
        '
        Me.PE045.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE045.Location = New System.Drawing.Point(1478, 288)
        Me.PE045.Margin = New System.Windows.Forms.Padding(4)
        Me.PE045.Name = "PE045"
        Me.PE045.Size = New System.Drawing.Size(57, 23)
        Me.PE045.TabIndex = 3045
        Me.PE045.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE044
        '
        Me.PE044.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE044.Location = New System.Drawing.Point(1409, 288)
        Me.PE044.Margin = New System.Windows.Forms.Padding(4)
        Me.PE044.Name = "PE044"
        Me.PE044.Size = New System.Drawing.Size(57, 23)
        Me.PE044.TabIndex = 3044
        Me.PE044.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE023
        '
        Me.PE023.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE023.Location = New System.Drawing.Point(1685, 255)
        Me.PE023.Margin = New System.Windows.Forms.Padding(4)
        Me.PE023.Name = "PE023"
        Me.PE023.Size = New System.Drawing.Size(57, 23)
        Me.PE023.TabIndex = 3023
        Me.PE023.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE046
        '
        Me.PE046.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE046.Location = New System.Drawing.Point(1547, 288)
        Me.PE046.Margin = New System.Windows.Forms.Padding(4)
        Me.PE046.Name = "PE046"
        Me.PE046.Size = New System.Drawing.Size(57, 23)
        Me.PE046.TabIndex = 3046
        Me.PE046.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE047
        '
        Me.PE047.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE047.Location = New System.Drawing.Point(1616, 288)
        Me.PE047.Margin = New System.Windows.Forms.Padding(4)
        Me.PE047.Name = "PE047"
        Me.PE047.Size = New System.Drawing.Size(57, 23)
        Me.PE047.TabIndex = 3047
        Me.PE047.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE048
        '
        Me.PE048.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE048.Location = New System.Drawing.Point(1685, 288)
        Me.PE048.Margin = New System.Windows.Forms.Padding(4)
        Me.PE048.Name = "PE048"
        Me.PE048.Size = New System.Drawing.Size(57, 23)
        Me.PE048.TabIndex = 3048
        Me.PE048.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE073
        '
        Me.PE073.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE073.Location = New System.Drawing.Point(1685, 321)
        Me.PE073.Margin = New System.Windows.Forms.Padding(4)
        Me.PE073.Name = "PE073"
        Me.PE073.Size = New System.Drawing.Size(57, 23)
        Me.PE073.TabIndex = 3073
        Me.PE073.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE098
        '
        Me.PE098.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE098.Location = New System.Drawing.Point(1685, 354)
        Me.PE098.Margin = New System.Windows.Forms.Padding(4)
        Me.PE098.Name = "PE098"
        Me.PE098.Size = New System.Drawing.Size(57, 23)
        Me.PE098.TabIndex = 3098
        Me.PE098.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE123
        '
        Me.PE123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE123.Location = New System.Drawing.Point(1685, 387)
        Me.PE123.Margin = New System.Windows.Forms.Padding(4)
        Me.PE123.Name = "PE123"
        Me.PE123.Size = New System.Drawing.Size(57, 23)
        Me.PE123.TabIndex = 3123
        Me.PE123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE148
        '
        Me.PE148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE148.Location = New System.Drawing.Point(1685, 420)
        Me.PE148.Margin = New System.Windows.Forms.Padding(4)
        Me.PE148.Name = "PE148"
        Me.PE148.Size = New System.Drawing.Size(57, 23)
        Me.PE148.TabIndex = 3148
        Me.PE148.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE173
        '
        Me.PE173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE173.Location = New System.Drawing.Point(1685, 453)
        Me.PE173.Margin = New System.Windows.Forms.Padding(4)
        Me.PE173.Name = "PE173"
        Me.PE173.Size = New System.Drawing.Size(57, 23)
        Me.PE173.TabIndex = 3173
        Me.PE173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE198
        '
        Me.PE198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE198.Location = New System.Drawing.Point(1685, 486)
        Me.PE198.Margin = New System.Windows.Forms.Padding(4)
        Me.PE198.Name = "PE198"
        Me.PE198.Size = New System.Drawing.Size(57, 23)
        Me.PE198.TabIndex = 3198
        Me.PE198.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE223
        '
        Me.PE223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE223.Location = New System.Drawing.Point(1685, 519)
        Me.PE223.Margin = New System.Windows.Forms.Padding(4)
        Me.PE223.Name = "PE223"
        Me.PE223.Size = New System.Drawing.Size(57, 23)
        Me.PE223.TabIndex = 3223
        Me.PE223.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE248
        '
        Me.PE248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE248.Location = New System.Drawing.Point(1685, 552)
        Me.PE248.Margin = New System.Windows.Forms.Padding(4)
        Me.PE248.Name = "PE248"
        Me.PE248.Size = New System.Drawing.Size(57, 23)
        Me.PE248.TabIndex = 3248
        Me.PE248.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE068
        '
        Me.PE068.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE068.Location = New System.Drawing.Point(1340, 321)
        Me.PE068.Margin = New System.Windows.Forms.Padding(4)
        Me.PE068.Name = "PE068"
        Me.PE068.Size = New System.Drawing.Size(57, 23)
        Me.PE068.TabIndex = 3068
        Me.PE068.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE069
        '
        Me.PE069.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE069.Location = New System.Drawing.Point(1409, 321)
        Me.PE069.Margin = New System.Windows.Forms.Padding(4)
        Me.PE069.Name = "PE069"
        Me.PE069.Size = New System.Drawing.Size(57, 23)
        Me.PE069.TabIndex = 3069
        Me.PE069.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE070
        '
        Me.PE070.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE070.Location = New System.Drawing.Point(1478, 321)
        Me.PE070.Margin = New System.Windows.Forms.Padding(4)
        Me.PE070.Name = "PE070"
        Me.PE070.Size = New System.Drawing.Size(57, 23)
        Me.PE070.TabIndex = 3070
        Me.PE070.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE071
        '
        Me.PE071.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE071.Location = New System.Drawing.Point(1547, 321)
        Me.PE071.Margin = New System.Windows.Forms.Padding(4)
        Me.PE071.Name = "PE071"
        Me.PE071.Size = New System.Drawing.Size(57, 23)
        Me.PE071.TabIndex = 3071
        Me.PE071.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE072
        '
        Me.PE072.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE072.Location = New System.Drawing.Point(1616, 321)
        Me.PE072.Margin = New System.Windows.Forms.Padding(4)
        Me.PE072.Name = "PE072"
        Me.PE072.Size = New System.Drawing.Size(57, 23)
        Me.PE072.TabIndex = 3072
        Me.PE072.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE097
        '
        Me.PE097.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE097.Location = New System.Drawing.Point(1616, 354)
        Me.PE097.Margin = New System.Windows.Forms.Padding(4)
        Me.PE097.Name = "PE097"
        Me.PE097.Size = New System.Drawing.Size(57, 23)
        Me.PE097.TabIndex = 3097
        Me.PE097.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE093
        '
        Me.PE093.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE093.Location = New System.Drawing.Point(1340, 354)
        Me.PE093.Margin = New System.Windows.Forms.Padding(4)
        Me.PE093.Name = "PE093"
        Me.PE093.Size = New System.Drawing.Size(57, 23)
        Me.PE093.TabIndex = 3093
        Me.PE093.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE094
        '
        Me.PE094.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE094.Location = New System.Drawing.Point(1409, 354)
        Me.PE094.Margin = New System.Windows.Forms.Padding(4)
        Me.PE094.Name = "PE094"
        Me.PE094.Size = New System.Drawing.Size(57, 23)
        Me.PE094.TabIndex = 3094
        Me.PE094.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE095
        '
        Me.PE095.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE095.Location = New System.Drawing.Point(1478, 354)
        Me.PE095.Margin = New System.Windows.Forms.Padding(4)
        Me.PE095.Name = "PE095"
        Me.PE095.Size = New System.Drawing.Size(57, 23)
        Me.PE095.TabIndex = 3095
        Me.PE095.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE096
        '
        Me.PE096.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE096.Location = New System.Drawing.Point(1547, 354)
        Me.PE096.Margin = New System.Windows.Forms.Padding(4)
        Me.PE096.Name = "PE096"
        Me.PE096.Size = New System.Drawing.Size(57, 23)
        Me.PE096.TabIndex = 3096
        Me.PE096.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE243
        '
        Me.PE243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE243.Location = New System.Drawing.Point(1340, 552)
        Me.PE243.Margin = New System.Windows.Forms.Padding(4)
        Me.PE243.Name = "PE243"
        Me.PE243.Size = New System.Drawing.Size(57, 23)
        Me.PE243.TabIndex = 3243
        Me.PE243.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE218
        '
        Me.PE218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE218.Location = New System.Drawing.Point(1340, 519)
        Me.PE218.Margin = New System.Windows.Forms.Padding(4)
        Me.PE218.Name = "PE218"
        Me.PE218.Size = New System.Drawing.Size(57, 23)
        Me.PE218.TabIndex = 3218
        Me.PE218.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE219
        '
        Me.PE219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE219.Location = New System.Drawing.Point(1409, 519)
        Me.PE219.Margin = New System.Windows.Forms.Padding(4)
        Me.PE219.Name = "PE219"
        Me.PE219.Size = New System.Drawing.Size(57, 23)
        Me.PE219.TabIndex = 3219
        Me.PE219.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE244
        '
        Me.PE244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE244.Location = New System.Drawing.Point(1409, 552)
        Me.PE244.Margin = New System.Windows.Forms.Padding(4)
        Me.PE244.Name = "PE244"
        Me.PE244.Size = New System.Drawing.Size(57, 23)
        Me.PE244.TabIndex = 3244
        Me.PE244.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE220
        '
        Me.PE220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE220.Location = New System.Drawing.Point(1478, 519)
        Me.PE220.Margin = New System.Windows.Forms.Padding(4)
        Me.PE220.Name = "PE220"
        Me.PE220.Size = New System.Drawing.Size(57, 23)
        Me.PE220.TabIndex = 3220
        Me.PE220.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE245
        '
        Me.PE245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE245.Location = New System.Drawing.Point(1478, 552)
        Me.PE245.Margin = New System.Windows.Forms.Padding(4)
        Me.PE245.Name = "PE245"
        Me.PE245.Size = New System.Drawing.Size(57, 23)
        Me.PE245.TabIndex = 3245
        Me.PE245.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE221
        '
        Me.PE221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE221.Location = New System.Drawing.Point(1547, 519)
        Me.PE221.Margin = New System.Windows.Forms.Padding(4)
        Me.PE221.Name = "PE221"
        Me.PE221.Size = New System.Drawing.Size(57, 23)
        Me.PE221.TabIndex = 3221
        Me.PE221.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE246
        '
        Me.PE246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE246.Location = New System.Drawing.Point(1547, 552)
        Me.PE246.Margin = New System.Windows.Forms.Padding(4)
        Me.PE246.Name = "PE246"
        Me.PE246.Size = New System.Drawing.Size(57, 23)
        Me.PE246.TabIndex = 3246
        Me.PE246.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE222
        '
        Me.PE222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE222.Location = New System.Drawing.Point(1616, 519)
        Me.PE222.Margin = New System.Windows.Forms.Padding(4)
        Me.PE222.Name = "PE222"
        Me.PE222.Size = New System.Drawing.Size(57, 23)
        Me.PE222.TabIndex = 3222
        Me.PE222.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE247
        '
        Me.PE247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE247.Location = New System.Drawing.Point(1616, 552)
        Me.PE247.Margin = New System.Windows.Forms.Padding(4)
        Me.PE247.Name = "PE247"
        Me.PE247.Size = New System.Drawing.Size(57, 23)
        Me.PE247.TabIndex = 3247
        Me.PE247.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE122
        '
        Me.PE122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE122.Location = New System.Drawing.Point(1616, 387)
        Me.PE122.Margin = New System.Windows.Forms.Padding(4)
        Me.PE122.Name = "PE122"
        Me.PE122.Size = New System.Drawing.Size(57, 23)
        Me.PE122.TabIndex = 3122
        Me.PE122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE147
        '
        Me.PE147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE147.Location = New System.Drawing.Point(1616, 420)
        Me.PE147.Margin = New System.Windows.Forms.Padding(4)
        Me.PE147.Name = "PE147"
        Me.PE147.Size = New System.Drawing.Size(57, 23)
        Me.PE147.TabIndex = 3147
        Me.PE147.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE172
        '
        Me.PE172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE172.Location = New System.Drawing.Point(1616, 453)
        Me.PE172.Margin = New System.Windows.Forms.Padding(4)
        Me.PE172.Name = "PE172"
        Me.PE172.Size = New System.Drawing.Size(57, 23)
        Me.PE172.TabIndex = 3172
        Me.PE172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE197
        '
        Me.PE197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE197.Location = New System.Drawing.Point(1616, 486)
        Me.PE197.Margin = New System.Windows.Forms.Padding(4)
        Me.PE197.Name = "PE197"
        Me.PE197.Size = New System.Drawing.Size(57, 23)
        Me.PE197.TabIndex = 3197
        Me.PE197.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE193
        '
        Me.PE193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE193.Location = New System.Drawing.Point(1340, 486)
        Me.PE193.Margin = New System.Windows.Forms.Padding(4)
        Me.PE193.Name = "PE193"
        Me.PE193.Size = New System.Drawing.Size(57, 23)
        Me.PE193.TabIndex = 3193
        Me.PE193.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE194
        '
        Me.PE194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE194.Location = New System.Drawing.Point(1409, 486)
        Me.PE194.Margin = New System.Windows.Forms.Padding(4)
        Me.PE194.Name = "PE194"
        Me.PE194.Size = New System.Drawing.Size(57, 23)
        Me.PE194.TabIndex = 3194
        Me.PE194.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE195
        '
        Me.PE195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE195.Location = New System.Drawing.Point(1478, 486)
        Me.PE195.Margin = New System.Windows.Forms.Padding(4)
        Me.PE195.Name = "PE195"
        Me.PE195.Size = New System.Drawing.Size(57, 23)
        Me.PE195.TabIndex = 3195
        Me.PE195.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE196
        '
        Me.PE196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE196.Location = New System.Drawing.Point(1547, 486)
        Me.PE196.Margin = New System.Windows.Forms.Padding(4)
        Me.PE196.Name = "PE196"
        Me.PE196.Size = New System.Drawing.Size(57, 23)
        Me.PE196.TabIndex = 3196
        Me.PE196.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE118
        '
        Me.PE118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE118.Location = New System.Drawing.Point(1340, 387)
        Me.PE118.Margin = New System.Windows.Forms.Padding(4)
        Me.PE118.Name = "PE118"
        Me.PE118.Size = New System.Drawing.Size(57, 23)
        Me.PE118.TabIndex = 3118
        Me.PE118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE143
        '
        Me.PE143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE143.Location = New System.Drawing.Point(1340, 420)
        Me.PE143.Margin = New System.Windows.Forms.Padding(4)
        Me.PE143.Name = "PE143"
        Me.PE143.Size = New System.Drawing.Size(57, 23)
        Me.PE143.TabIndex = 3143
        Me.PE143.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE168
        '
        Me.PE168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE168.Location = New System.Drawing.Point(1340, 453)
        Me.PE168.Margin = New System.Windows.Forms.Padding(4)
        Me.PE168.Name = "PE168"
        Me.PE168.Size = New System.Drawing.Size(57, 23)
        Me.PE168.TabIndex = 3168
        Me.PE168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE121
        '
        Me.PE121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE121.Location = New System.Drawing.Point(1547, 387)
        Me.PE121.Margin = New System.Windows.Forms.Padding(4)
        Me.PE121.Name = "PE121"
        Me.PE121.Size = New System.Drawing.Size(57, 23)
        Me.PE121.TabIndex = 3121
        Me.PE121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE146
        '
        Me.PE146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE146.Location = New System.Drawing.Point(1547, 420)
        Me.PE146.Margin = New System.Windows.Forms.Padding(4)
        Me.PE146.Name = "PE146"
        Me.PE146.Size = New System.Drawing.Size(57, 23)
        Me.PE146.TabIndex = 3146
        Me.PE146.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE171
        '
        Me.PE171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE171.Location = New System.Drawing.Point(1547, 453)
        Me.PE171.Margin = New System.Windows.Forms.Padding(4)
        Me.PE171.Name = "PE171"
        Me.PE171.Size = New System.Drawing.Size(57, 23)
        Me.PE171.TabIndex = 3171
        Me.PE171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE169
        '
        Me.PE169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE169.Location = New System.Drawing.Point(1409, 453)
        Me.PE169.Margin = New System.Windows.Forms.Padding(4)
        Me.PE169.Name = "PE169"
        Me.PE169.Size = New System.Drawing.Size(57, 23)
        Me.PE169.TabIndex = 3169
        Me.PE169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE170
        '
        Me.PE170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE170.Location = New System.Drawing.Point(1478, 453)
        Me.PE170.Margin = New System.Windows.Forms.Padding(4)
        Me.PE170.Name = "PE170"
        Me.PE170.Size = New System.Drawing.Size(57, 23)
        Me.PE170.TabIndex = 3170
        Me.PE170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE120
        '
        Me.PE120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE120.Location = New System.Drawing.Point(1478, 387)
        Me.PE120.Margin = New System.Windows.Forms.Padding(4)
        Me.PE120.Name = "PE120"
        Me.PE120.Size = New System.Drawing.Size(57, 23)
        Me.PE120.TabIndex = 3120
        Me.PE120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE145
        '
        Me.PE145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE145.Location = New System.Drawing.Point(1478, 420)
        Me.PE145.Margin = New System.Windows.Forms.Padding(4)
        Me.PE145.Name = "PE145"
        Me.PE145.Size = New System.Drawing.Size(57, 23)
        Me.PE145.TabIndex = 3145
        Me.PE145.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE119
        '
        Me.PE119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE119.Location = New System.Drawing.Point(1409, 387)
        Me.PE119.Margin = New System.Windows.Forms.Padding(4)
        Me.PE119.Name = "PE119"
        Me.PE119.Size = New System.Drawing.Size(57, 23)
        Me.PE119.TabIndex = 3119
        Me.PE119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE144
        '
        Me.PE144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE144.Location = New System.Drawing.Point(1409, 420)
        Me.PE144.Margin = New System.Windows.Forms.Padding(4)
        Me.PE144.Name = "PE144"
        Me.PE144.Size = New System.Drawing.Size(57, 23)
        Me.PE144.TabIndex = 3144
        Me.PE144.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE264
        '
        Me.PE264.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE264.Location = New System.Drawing.Point(1064, 585)
        Me.PE264.Margin = New System.Windows.Forms.Padding(4)
        Me.PE264.Name = "PE264"
        Me.PE264.ReadOnly = True
        Me.PE264.Size = New System.Drawing.Size(57, 23)
        Me.PE264.TabIndex = 3264
        Me.PE264.TabStop = False
        Me.PE264.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE036
        '
        Me.PE036.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE036.Location = New System.Drawing.Point(857, 288)
        Me.PE036.Margin = New System.Windows.Forms.Padding(4)
        Me.PE036.Name = "PE036"
        Me.PE036.Size = New System.Drawing.Size(57, 23)
        Me.PE036.TabIndex = 3036
        Me.PE036.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE061
        '
        Me.PE061.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE061.Location = New System.Drawing.Point(857, 321)
        Me.PE061.Margin = New System.Windows.Forms.Padding(4)
        Me.PE061.Name = "PE061"
        Me.PE061.Size = New System.Drawing.Size(57, 23)
        Me.PE061.TabIndex = 3061
        Me.PE061.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE086
        '
        Me.PE086.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE086.Location = New System.Drawing.Point(857, 354)
        Me.PE086.Margin = New System.Windows.Forms.Padding(4)
        Me.PE086.Name = "PE086"
        Me.PE086.Size = New System.Drawing.Size(57, 23)
        Me.PE086.TabIndex = 3086
        Me.PE086.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE111
        '
        Me.PE111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE111.Location = New System.Drawing.Point(857, 387)
        Me.PE111.Margin = New System.Windows.Forms.Padding(4)
        Me.PE111.Name = "PE111"
        Me.PE111.Size = New System.Drawing.Size(57, 23)
        Me.PE111.TabIndex = 3111
        Me.PE111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE136
        '
        Me.PE136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE136.Location = New System.Drawing.Point(857, 420)
        Me.PE136.Margin = New System.Windows.Forms.Padding(4)
        Me.PE136.Name = "PE136"
        Me.PE136.Size = New System.Drawing.Size(57, 23)
        Me.PE136.TabIndex = 3136
        Me.PE136.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE161
        '
        Me.PE161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE161.Location = New System.Drawing.Point(857, 453)
        Me.PE161.Margin = New System.Windows.Forms.Padding(4)
        Me.PE161.Name = "PE161"
        Me.PE161.Size = New System.Drawing.Size(57, 23)
        Me.PE161.TabIndex = 3161
        Me.PE161.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE186
        '
        Me.PE186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE186.Location = New System.Drawing.Point(857, 486)
        Me.PE186.Margin = New System.Windows.Forms.Padding(4)
        Me.PE186.Name = "PE186"
        Me.PE186.Size = New System.Drawing.Size(57, 23)
        Me.PE186.TabIndex = 3186
        Me.PE186.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE211
        '
        Me.PE211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE211.Location = New System.Drawing.Point(857, 519)
        Me.PE211.Margin = New System.Windows.Forms.Padding(4)
        Me.PE211.Name = "PE211"
        Me.PE211.Size = New System.Drawing.Size(57, 23)
        Me.PE211.TabIndex = 3211
        Me.PE211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE236
        '
        Me.PE236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE236.Location = New System.Drawing.Point(857, 552)
        Me.PE236.Margin = New System.Windows.Forms.Padding(4)
        Me.PE236.Name = "PE236"
        Me.PE236.Size = New System.Drawing.Size(57, 23)
        Me.PE236.TabIndex = 3236
        Me.PE236.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE261
        '
        Me.PE261.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE261.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE261.Location = New System.Drawing.Point(857, 585)
        Me.PE261.Margin = New System.Windows.Forms.Padding(4)
        Me.PE261.Name = "PE261"
        Me.PE261.ReadOnly = True
        Me.PE261.Size = New System.Drawing.Size(57, 23)
        Me.PE261.TabIndex = 3261
        Me.PE261.TabStop = False
        Me.PE261.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE001
        '
        Me.PE001.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PE001.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE001.Location = New System.Drawing.Point(167, 255)
        Me.PE001.Margin = New System.Windows.Forms.Padding(4)
        Me.PE001.Name = "PE001"
        Me.PE001.ReadOnly = True
        Me.PE001.Size = New System.Drawing.Size(57, 23)
        Me.PE001.TabIndex = 3001
        Me.PE001.TabStop = False
        Me.PE001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE002
        '
        Me.PE002.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE002.Location = New System.Drawing.Point(236, 255)
        Me.PE002.Margin = New System.Windows.Forms.Padding(4)
        Me.PE002.Name = "PE002"
        Me.PE002.Size = New System.Drawing.Size(57, 23)
        Me.PE002.TabIndex = 3002
        Me.PE002.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.PE002, "Hi")
        '
        'PE003
        '
        Me.PE003.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE003.Location = New System.Drawing.Point(305, 255)
        Me.PE003.Margin = New System.Windows.Forms.Padding(4)
        Me.PE003.Name = "PE003"
        Me.PE003.Size = New System.Drawing.Size(57, 23)
        Me.PE003.TabIndex = 3003
        Me.PE003.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE004
        '
        Me.PE004.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE004.Location = New System.Drawing.Point(374, 255)
        Me.PE004.Margin = New System.Windows.Forms.Padding(4)
        Me.PE004.Name = "PE004"
        Me.PE004.Size = New System.Drawing.Size(57, 23)
        Me.PE004.TabIndex = 3004
        Me.PE004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE005
        '
        Me.PE005.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE005.Location = New System.Drawing.Point(443, 255)
        Me.PE005.Margin = New System.Windows.Forms.Padding(4)
        Me.PE005.Name = "PE005"
        Me.PE005.Size = New System.Drawing.Size(57, 23)
        Me.PE005.TabIndex = 3005
        Me.PE005.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE006
        '
        Me.PE006.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE006.Location = New System.Drawing.Point(512, 255)
        Me.PE006.Margin = New System.Windows.Forms.Padding(4)
        Me.PE006.Name = "PE006"
        Me.PE006.Size = New System.Drawing.Size(57, 23)
        Me.PE006.TabIndex = 3006
        Me.PE006.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE007
        '
        Me.PE007.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE007.Location = New System.Drawing.Point(581, 255)
        Me.PE007.Margin = New System.Windows.Forms.Padding(4)
        Me.PE007.Name = "PE007"
        Me.PE007.Size = New System.Drawing.Size(57, 23)
        Me.PE007.TabIndex = 3007
        Me.PE007.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE008
        '
        Me.PE008.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE008.Location = New System.Drawing.Point(650, 255)
        Me.PE008.Margin = New System.Windows.Forms.Padding(4)
        Me.PE008.Name = "PE008"
        Me.PE008.Size = New System.Drawing.Size(57, 23)
        Me.PE008.TabIndex = 3008
        Me.PE008.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE009
        '
        Me.PE009.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE009.Location = New System.Drawing.Point(719, 255)
        Me.PE009.Margin = New System.Windows.Forms.Padding(4)
        Me.PE009.Name = "PE009"
        Me.PE009.Size = New System.Drawing.Size(57, 23)
        Me.PE009.TabIndex = 3009
        Me.PE009.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE010
        '
        Me.PE010.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE010.Location = New System.Drawing.Point(788, 255)
        Me.PE010.Margin = New System.Windows.Forms.Padding(4)
        Me.PE010.Name = "PE010"
        Me.PE010.Size = New System.Drawing.Size(57, 23)
        Me.PE010.TabIndex = 3010
        Me.PE010.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE011
        '
        Me.PE011.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE011.Location = New System.Drawing.Point(857, 255)
        Me.PE011.Margin = New System.Windows.Forms.Padding(4)
        Me.PE011.Name = "PE011"
        Me.PE011.Size = New System.Drawing.Size(57, 23)
        Me.PE011.TabIndex = 3011
        Me.PE011.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PE012
        '
        Me.PE012.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PE012.Location = New System.Drawing.Point(926, 255)
        Me.PE012.Margin = New System.Windows.Forms.Padding(4)
        Me.PE012.Name = "PE012"
        Me.PE012.Size = New System.Drawing.Size(57, 23)
        Me.PE012.TabIndex = 3012
        Me.PE012.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RotatedLabel_Ixnenex1
        '
        Me.RotatedLabel_Ixnenex1.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex1.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex1.Image = Nothing
        Me.RotatedLabel_Ixnenex1.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex1.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex1.Location = New System.Drawing.Point(513, 165)
        Me.RotatedLabel_Ixnenex1.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex1.Name = "RotatedLabel_Ixnenex1"
        Me.RotatedLabel_Ixnenex1.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex1.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex1.TabIndex = 3276
        '
        'RotatedLabel_Ixnenex2
        '
        Me.RotatedLabel_Ixnenex2.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex2.Caption = "ART"
        Me.RotatedLabel_Ixnenex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex2.Image = Nothing
        Me.RotatedLabel_Ixnenex2.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex2.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex2.Location = New System.Drawing.Point(582, 165)
        Me.RotatedLabel_Ixnenex2.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex2.Name = "RotatedLabel_Ixnenex2"
        Me.RotatedLabel_Ixnenex2.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex2.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex2.TabIndex = 3277
        '
        'RotatedLabel_Ixnenex3
        '
        Me.RotatedLabel_Ixnenex3.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex3.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex3.Image = Nothing
        Me.RotatedLabel_Ixnenex3.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex3.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex3.Location = New System.Drawing.Point(651, 165)
        Me.RotatedLabel_Ixnenex3.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex3.Name = "RotatedLabel_Ixnenex3"
        Me.RotatedLabel_Ixnenex3.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex3.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex3.TabIndex = 3278
        '
        'RotatedLabel_Ixnenex4
        '
        Me.RotatedLabel_Ixnenex4.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex4.Caption = "ART"
        Me.RotatedLabel_Ixnenex4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex4.Image = Nothing
        Me.RotatedLabel_Ixnenex4.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex4.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex4.Location = New System.Drawing.Point(720, 165)
        Me.RotatedLabel_Ixnenex4.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex4.Name = "RotatedLabel_Ixnenex4"
        Me.RotatedLabel_Ixnenex4.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex4.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex4.TabIndex = 3279
        '
        'RotatedLabel_Ixnenex5
        '
        Me.RotatedLabel_Ixnenex5.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex5.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex5.Image = Nothing
        Me.RotatedLabel_Ixnenex5.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex5.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex5.Location = New System.Drawing.Point(789, 165)
        Me.RotatedLabel_Ixnenex5.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex5.Name = "RotatedLabel_Ixnenex5"
        Me.RotatedLabel_Ixnenex5.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex5.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex5.TabIndex = 3280
        '
        'RotatedLabel_Ixnenex6
        '
        Me.RotatedLabel_Ixnenex6.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex6.Caption = "ART"
        Me.RotatedLabel_Ixnenex6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex6.Image = Nothing
        Me.RotatedLabel_Ixnenex6.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Left
        Me.RotatedLabel_Ixnenex6.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex6.Location = New System.Drawing.Point(858, 165)
        Me.RotatedLabel_Ixnenex6.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex6.Name = "RotatedLabel_Ixnenex6"
        Me.RotatedLabel_Ixnenex6.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex6.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex6.TabIndex = 3281
        '
        'RotatedLabel_Ixnenex12
        '
        Me.RotatedLabel_Ixnenex12.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex12.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex12.Image = Nothing
        Me.RotatedLabel_Ixnenex12.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex12.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex12.Location = New System.Drawing.Point(237, 165)
        Me.RotatedLabel_Ixnenex12.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex12.Name = "RotatedLabel_Ixnenex12"
        Me.RotatedLabel_Ixnenex12.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex12.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex12.TabIndex = 3287
        '
        'RotatedLabel_Ixnenex11
        '
        Me.RotatedLabel_Ixnenex11.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex11.Caption = "ART"
        Me.RotatedLabel_Ixnenex11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex11.Image = Nothing
        Me.RotatedLabel_Ixnenex11.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex11.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex11.Location = New System.Drawing.Point(306, 165)
        Me.RotatedLabel_Ixnenex11.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex11.Name = "RotatedLabel_Ixnenex11"
        Me.RotatedLabel_Ixnenex11.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex11.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex11.TabIndex = 3286
        '
        'RotatedLabel_Ixnenex10
        '
        Me.RotatedLabel_Ixnenex10.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex10.Caption = "Pre-ART"
        Me.RotatedLabel_Ixnenex10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex10.Image = Nothing
        Me.RotatedLabel_Ixnenex10.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex10.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex10.Location = New System.Drawing.Point(375, 165)
        Me.RotatedLabel_Ixnenex10.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex10.Name = "RotatedLabel_Ixnenex10"
        Me.RotatedLabel_Ixnenex10.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex10.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex10.TabIndex = 3285
        '
        'RotatedLabel_Ixnenex9
        '
        Me.RotatedLabel_Ixnenex9.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex9.Caption = "ART"
        Me.RotatedLabel_Ixnenex9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex9.Image = Nothing
        Me.RotatedLabel_Ixnenex9.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex9.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex9.Location = New System.Drawing.Point(444, 165)
        Me.RotatedLabel_Ixnenex9.Margin = New System.Windows.Forms.Padding(5)
        Me.RotatedLabel_Ixnenex9.Name = "RotatedLabel_Ixnenex9"
        Me.RotatedLabel_Ixnenex9.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex9.Size = New System.Drawing.Size(56, 79)
        Me.RotatedLabel_Ixnenex9.TabIndex = 3284
        '
        'RotatedLabel_Ixnenex26
        '
        Me.RotatedLabel_Ixnenex26.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex26.BackColor = System.Drawing.SystemColors.Control
        Me.RotatedLabel_Ixnenex26.Caption = "Reason for defaulting"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex26, 9)
        Me.RotatedLabel_Ixnenex26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex26.Image = Nothing
        Me.RotatedLabel_Ixnenex26.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex26.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex26.Location = New System.Drawing.Point(991, 2)
        Me.RotatedLabel_Ixnenex26.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex26.Name = "RotatedLabel_Ixnenex26"
        Me.RotatedLabel_Ixnenex26.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        Me.RotatedLabel_Ixnenex26.Size = New System.Drawing.Size(619, 31)
        Me.RotatedLabel_Ixnenex26.TabIndex = 3301
        '
        'RotatedLabel_Ixnenex27
        '
        Me.RotatedLabel_Ixnenex27.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex27.Caption = "Age/Sex"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex27, 3)
        Me.RotatedLabel_Ixnenex27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex27.Image = Nothing
        Me.RotatedLabel_Ixnenex27.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex27.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex27.Location = New System.Drawing.Point(2, 2)
        Me.RotatedLabel_Ixnenex27.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex27.Name = "RotatedLabel_Ixnenex27"
        Me.RotatedLabel_Ixnenex27.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        Me.TableLayoutPanel23.SetRowSpan(Me.RotatedLabel_Ixnenex27, 3)
        Me.RotatedLabel_Ixnenex27.Size = New System.Drawing.Size(228, 247)
        Me.RotatedLabel_Ixnenex27.TabIndex = 3302
        '
        'RotatedLabel_Ixnenex18
        '
        Me.RotatedLabel_Ixnenex18.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex18.BackColor = System.Drawing.SystemColors.Control
        Me.RotatedLabel_Ixnenex18.Caption = "Client status "
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex18, 2)
        Me.RotatedLabel_Ixnenex18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex18.Image = Nothing
        Me.RotatedLabel_Ixnenex18.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex18.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex18.Location = New System.Drawing.Point(232, 2)
        Me.RotatedLabel_Ixnenex18.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex18.Name = "RotatedLabel_Ixnenex18"
        Me.RotatedLabel_Ixnenex18.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.TableLayoutPanel23.SetRowSpan(Me.RotatedLabel_Ixnenex18, 2)
        Me.RotatedLabel_Ixnenex18.Size = New System.Drawing.Size(136, 156)
        Me.RotatedLabel_Ixnenex18.TabIndex = 3293
        '
        'RotatedLabel_Ixnenex17
        '
        Me.RotatedLabel_Ixnenex17.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex17.Caption = "Missed Appointment"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex17, 2)
        Me.RotatedLabel_Ixnenex17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex17.Image = Nothing
        Me.RotatedLabel_Ixnenex17.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex17.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex17.Location = New System.Drawing.Point(370, 35)
        Me.RotatedLabel_Ixnenex17.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex17.Name = "RotatedLabel_Ixnenex17"
        Me.RotatedLabel_Ixnenex17.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex17.Size = New System.Drawing.Size(136, 123)
        Me.RotatedLabel_Ixnenex17.TabIndex = 3292
        '
        'RotatedLabel_Ixnenex19
        '
        Me.RotatedLabel_Ixnenex19.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex19.Caption = "LTFU"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex19, 2)
        Me.RotatedLabel_Ixnenex19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex19.Image = Nothing
        Me.RotatedLabel_Ixnenex19.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex19.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex19.Location = New System.Drawing.Point(508, 35)
        Me.RotatedLabel_Ixnenex19.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex19.Name = "RotatedLabel_Ixnenex19"
        Me.RotatedLabel_Ixnenex19.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex19.Size = New System.Drawing.Size(136, 123)
        Me.RotatedLabel_Ixnenex19.TabIndex = 3294
        '
        'RotatedLabel_Ixnenex20
        '
        Me.RotatedLabel_Ixnenex20.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex20.Caption = "Found Alive"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex20, 2)
        Me.RotatedLabel_Ixnenex20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex20.Image = Nothing
        Me.RotatedLabel_Ixnenex20.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex20.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex20.Location = New System.Drawing.Point(646, 35)
        Me.RotatedLabel_Ixnenex20.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex20.Name = "RotatedLabel_Ixnenex20"
        Me.RotatedLabel_Ixnenex20.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex20.Size = New System.Drawing.Size(136, 123)
        Me.RotatedLabel_Ixnenex20.TabIndex = 3295
        '
        'RotatedLabel_Ixnenex21
        '
        Me.RotatedLabel_Ixnenex21.Align = RotatedLabel_Ixnenex.LabelAlign.Left
        Me.RotatedLabel_Ixnenex21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RotatedLabel_Ixnenex21.Caption = "Died"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex21, 2)
        Me.RotatedLabel_Ixnenex21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex21.Image = Nothing
        Me.RotatedLabel_Ixnenex21.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex21.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex21.Location = New System.Drawing.Point(784, 35)
        Me.RotatedLabel_Ixnenex21.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex21.Name = "RotatedLabel_Ixnenex21"
        Me.RotatedLabel_Ixnenex21.Rotate = RotatedLabel_Ixnenex.LabelRotate.Degree270
        Me.RotatedLabel_Ixnenex21.Size = New System.Drawing.Size(136, 123)
        Me.RotatedLabel_Ixnenex21.TabIndex = 3296
        '
        'RotatedLabel_Ixnenex22
        '
        Me.RotatedLabel_Ixnenex22.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex22.BackColor = System.Drawing.SystemColors.Control
        Me.RotatedLabel_Ixnenex22.Caption = "Defaulter status"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex22, 4)
        Me.RotatedLabel_Ixnenex22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex22.Image = Nothing
        Me.RotatedLabel_Ixnenex22.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
        Me.RotatedLabel_Ixnenex22.LineAlign = RotatedLabel_Ixnenex.LabelLineAlign.Center
        Me.RotatedLabel_Ixnenex22.Location = New System.Drawing.Point(370, 2)
        Me.RotatedLabel_Ixnenex22.Margin = New System.Windows.Forms.Padding(0)
        Me.RotatedLabel_Ixnenex22.Name = "RotatedLabel_Ixnenex22"
        Me.RotatedLabel_Ixnenex22.Rotate = RotatedLabel_Ixnenex.LabelRotate.None
        Me.RotatedLabel_Ixnenex22.Size = New System.Drawing.Size(274, 31)
        Me.RotatedLabel_Ixnenex22.TabIndex = 3297
        '
        'RotatedLabel_Ixnenex23
        '
        Me.RotatedLabel_Ixnenex23.Align = RotatedLabel_Ixnenex.LabelAlign.Center
        Me.RotatedLabel_Ixnenex23.BackColor = System.Drawing.SystemColors.Control
        Me.RotatedLabel_Ixnenex23.Caption = "Tracing Outcome"
        Me.TableLayoutPanel23.SetColumnSpan(Me.RotatedLabel_Ixnenex23, 5)
        Me.RotatedLabel_Ixnenex23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RotatedLabel_Ixnenex23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotatedLabel_Ixnenex23.Image = Nothing
        Me.RotatedLabel_Ixnenex23.ImageAlign = RotatedLabel_Ixnenex.LabelImageAlign.Right
    End Sub

End Class
