namespace ultimatetables {
    
    
    public partial class Form1 {
        
        public Form1() {
            this.InitializeComponent();
        }
        
        private void InitializeComponent() {
            this.Button185 = new System.Windows.Forms.Button();
            this.Button190 = new System.Windows.Forms.Button();
            this.Button191 = new System.Windows.Forms.Button();
            this.Button192 = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // Button1
            // 
            this.Button1.Click += new System.EventHandler(this.Button1_Click);
            // 
            // Button60
            // 
            this.Button60.Click += new System.EventHandler(this.Button60_Click);
            // 
            // Button61
            // 
            this.Button61.Click += new System.EventHandler(this.Button61_Click);
            // 
            // Button62
            // 
            this.Button62.Click += new System.EventHandler(this.Button62_Click);
            // 
            // Button63
            // 
            this.Button63.Click += new System.EventHandler(this.Button63_Click);
            // 
            // Button64
            // 
            this.Button64.Click += new System.EventHandler(this.Button64_Click);
            // 
            // Button65
            // 
            this.Button65.Click += new System.EventHandler(this.Button65_Click);
            // 
            // Button66
            // 
            this.Button66.Click += new System.EventHandler(this.Button66_Click);
            // 
            // Button104
            // 
            this.Button104.Click += new System.EventHandler(this.Button104_Click);
            // 
            // Button112
            // 
            this.Button112.Click += new System.EventHandler(this.Button112_Click);
            // 
            // Button132
            // 
            this.Button132.Click += new System.EventHandler(this.Button132_Click);
            // 
            // Button133
            // 
            this.Button133.Click += new System.EventHandler(this.Button133_Click);
            // 
            // Button149
            // 
            this.Button149.Click += new System.EventHandler(this.Button149_Click);
            // 
            // Button150
            // 
            this.Button150.Click += new System.EventHandler(this.Button150_Click);
            // 
            // Button151
            // 
            this.Button151.Click += new System.EventHandler(this.Button151_Click);
            // 
            // Button152
            // 
            this.Button152.Click += new System.EventHandler(this.Button152_Click);
            // 
            // Button153
            // 
            this.Button153.Click += new System.EventHandler(this.Button153_Click);
            // 
            // Button154
            // 
            this.Button154.Click += new System.EventHandler(this.Button154_Click);
            // 
            // Button155
            // 
            this.Button155.Click += new System.EventHandler(this.Button155_Click);
            // 
            // Button156
            // 
            this.Button156.Click += new System.EventHandler(this.Button156_Click);
            // 
            // Button157
            // 
            this.Button157.Click += new System.EventHandler(this.Button157_Click);
            // 
            // Button158
            // 
            this.Button158.Click += new System.EventHandler(this.Button158_Click);
            // 
            // Button159
            // 
            this.Button159.Click += new System.EventHandler(this.Button159_Click);
            // 
            // Button160
            // 
            this.Button160.Click += new System.EventHandler(this.Button160_Click);
            // 
            // Button161
            // 
            this.Button161.Click += new System.EventHandler(this.Button161_Click);
            // 
            // Button174
            // 
            this.Button174.Click += new System.EventHandler(this.Button174_Click);
            // 
            // Button181
            // 
            this.Button181.Click += new System.EventHandler(this.Button181_Click);
            // 
            // Button182
            // 
            this.Button182.Click += new System.EventHandler(this.Button182_Click);
            // 
            // Button183
            // 
            this.Button183.Click += new System.EventHandler(this.Button183_Click);
            // 
            // Button184
            // 
            this.Button184.Click += new System.EventHandler(this.Button184_Click);
            // 
            // Button185
            // 
            this.Button185.Location = new System.Drawing.Point(974, 208);
            this.Button185.Name = "Button185";
            this.Button185.Size = new System.Drawing.Size(75, 23);
            this.Button185.TabIndex = 188;
            this.Button185.Text = "Button185";
            this.Button185.UseVisualStyleBackColor = true;
            this.Button185.Click += new System.EventHandler(this.Button185_Click);
            // 
            // Button186
            // 
            this.Button186.Click += new System.EventHandler(this.Button186_Click);
            // 
            // Button187
            // 
            this.Button187.Click += new System.EventHandler(this.Button187_Click);
            // 
            // Button188
            // 
            this.Button188.Click += new System.EventHandler(this.Button188_Click);
            // 
            // Button189
            // 
            this.Button189.Click += new System.EventHandler(this.Button189_Click);
            // 
            // Button190
            // 
            this.Button190.Location = new System.Drawing.Point(974, 237);
            this.Button190.Name = "Button190";
            this.Button190.Size = new System.Drawing.Size(75, 23);
            this.Button190.TabIndex = 194;
            this.Button190.Text = "Button190";
            this.Button190.UseVisualStyleBackColor = true;
            this.Button190.Click += new System.EventHandler(this.Button190_Click);
            // 
            // Button191
            // 
            this.Button191.Location = new System.Drawing.Point(974, 266);
            this.Button191.Name = "Button191";
            this.Button191.Size = new System.Drawing.Size(75, 23);
            this.Button191.TabIndex = 195;
            this.Button191.Text = "Button191";
            this.Button191.UseVisualStyleBackColor = true;
            this.Button191.Click += new System.EventHandler(this.Button191_Click);
            // 
            // Button192
            // 
            this.Button192.Location = new System.Drawing.Point(974, 295);
            this.Button192.Name = "Button192";
            this.Button192.Size = new System.Drawing.Size(75, 23);
            this.Button192.TabIndex = 196;
            this.Button192.Text = "Button192";
            this.Button192.UseVisualStyleBackColor = true;
            this.Button192.Click += new System.EventHandler(this.Button192_Click);
            // 
            // Label5
            // 
            this.Label5.Click += new System.EventHandler(this.Label5_Click);
            // 
            // Form1
            // 
            this.Controls.Add(this.Button185);
            this.Controls.Add(this.Button190);
            this.Controls.Add(this.Button191);
            this.Controls.Add(this.Button192);
            // The layout above is already scaled to this font: scale these four the same way.
            System.Drawing.SizeF layoutScale = new System.Drawing.SizeF((this.AutoScaleDimensions.Width / 6F), (this.AutoScaleDimensions.Height / 13F));
            this.Button185.Scale(layoutScale);
            this.Button190.Scale(layoutScale);
            this.Button191.Scale(layoutScale);
            this.Button192.Scale(layoutScale);
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        
        private System.Windows.Forms.Button Button185;
        private System.Windows.Forms.Button Button190;
        private System.Windows.Forms.Button Button191;
        private System.Windows.Forms.Button Button192;
    }
}
