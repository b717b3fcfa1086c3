/*
 * On a click, the form reads the entered text once and fills each disabled result box with one
 * string operation on it. Results include length, case, trim, insert, remove, substring, search
 * for "Pro", a numeric check and replacing "VB". The Button1 property setter is what attaches
 * Button1_Click when InitializeComponent assigns the button.
 */
using Microsoft.VisualBasic;
using System;

namespace @string
{

	public partial class Form1 : System.Windows.Forms.Form
	{

		/// <summary>
		/// Only Button1_Click writes and reads this field.
		/// </summary>
		private string txtInput;

		#region "Windows Form Designer generated code "



		private static System.Collections.Generic.List<System.WeakReference> __ENCList = new System.Collections.Generic.List<System.WeakReference>();

		[global::System.Diagnostics.DebuggerNonUserCode()]
		private static void __ENCAddToList(object value)
		{
			lock (__ENCList) {
				// A full list is first compacted to its live references, so collected forms do not
				// keep it growing.
				if (__ENCList.Count == __ENCList.Capacity) {
					int index = 0;
					for (int i = 0; i < __ENCList.Count; i++) {
						if (__ENCList[i].IsAlive) {
							if (i != index)
								__ENCList[index] = __ENCList[i];
							index += 1;
						}
					}
					__ENCList.RemoveRange(index, __ENCList.Count - index);
					__ENCList.Capacity = __ENCList.Count;
				}
				__ENCList.Add(new System.WeakReference(value));
			}
		}

		//Form overrides dispose to clean up the component list.
		[global::System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			// The finally block makes base.Dispose run even if components.Dispose throws.
			try {
				if (disposing) {
					if (components != null) {
						components.Dispose();
					}
				}
			} finally {
				base.Dispose(disposing);
			}
		}

		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;

		// NOTE: The following procedure is required by the Windows Form Designer
		// It can be modified using the Windows Form Designer.  
		// Do not modify it using the code editor.
		[global::System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.TextString = new System.Windows.Forms.TextBox();
			this.Label1 = new System.Windows.Forms.Label();
			this.Label2 = new System.Windows.Forms.Label();
			this.txtUpper = new System.Windows.Forms.TextBox();
			this.Button1 = new System.Windows.Forms.Button();
			this.txtLower = new System.Windows.Forms.TextBox();
			this.Label3 = new System.Windows.Forms.Label();
			this.txtTrim = new System.Windows.Forms.TextBox();
			this.Label4 = new System.Windows.Forms.Label();
			this.txtInsert = new System.Windows.Forms.TextBox();
			this.Label5 = new System.Windows.Forms.Label();
			this.txtRemove = new System.Windows.Forms.TextBox();
			this.Label6 = new System.Windows.Forms.Label();
			this.txtSubstring = new System.Windows.Forms.TextBox();
			this.Label7 = new System.Windows.Forms.Label();
			this.txtIndexOf = new System.Windows.Forms.TextBox();
			this.Label8 = new System.Windows.Forms.Label();
			this.txtIsNumber = new System.Windows.Forms.TextBox();
			this.Label9 = new System.Windows.Forms.Label();
			this.txtReplace = new System.Windows.Forms.TextBox();
			this.Label10 = new System.Windows.Forms.Label();
			this.txtLength = new System.Windows.Forms.TextBox();
			this.Label12 = new System.Windows.Forms.Label();
			this.SuspendLayout();
			//
			//TextString
			//
			this.TextString.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.TextString.Location = new System.Drawing.Point(124, 27);
			this.TextString.Name = "TextString";
			this.TextString.Size = new System.Drawing.Size(210, 23);
			this.TextString.TabIndex = 0;
			//
			//Label1
			//
			this.Label1.AutoSize = true;
			this.Label1.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label1.Location = new System.Drawing.Point(31, 30);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(85, 16);
			this.Label1.TabIndex = 1;
			this.Label1.Text = "Enter String :";
			//
			//Label2
			//
			this.Label2.AutoSize = true;
			this.Label2.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label2.Location = new System.Drawing.Point(31, 130);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(57, 16);
			this.Label2.TabIndex = 2;
			this.Label2.Text = "ToUpper";
			//
			//txtUpper
			//
			this.txtUpper.Enabled = false;
			this.txtUpper.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtUpper.Location = new System.Drawing.Point(124, 127);
			this.txtUpper.Name = "txtUpper";
			this.txtUpper.Size = new System.Drawing.Size(210, 23);
			this.txtUpper.TabIndex = 3;
			//
			//Button1
			//
			this.Button1.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Button1.Location = new System.Drawing.Point(259, 56);
			this.Button1.Name = "Button1";
			this.Button1.Size = new System.Drawing.Size(75, 29);
			this.Button1.TabIndex = 4;
			this.Button1.Text = "Click";
			this.Button1.UseVisualStyleBackColor = true;
			//
			//txtLower
			//
			this.txtLower.Enabled = false;
			this.txtLower.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtLower.Location = new System.Drawing.Point(124, 156);
			this.txtLower.Name = "txtLower";
			this.txtLower.Size = new System.Drawing.Size(210, 23);
			this.txtLower.TabIndex = 6;
			//
			//Label3
			//
			this.Label3.AutoSize = true;
			this.Label3.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label3.Location = new System.Drawing.Point(31, 159);
			this.Label3.Name = "Label3";
			this.Label3.Size = new System.Drawing.Size(58, 16);
			this.Label3.TabIndex = 5;
			this.Label3.Text = "ToLower";
			//
			//txtTrim
			//
			this.txtTrim.Enabled = false;
			this.txtTrim.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtTrim.Location = new System.Drawing.Point(124, 185);
			this.txtTrim.Name = "txtTrim";
			this.txtTrim.Size = new System.Drawing.Size(210, 23);
			this.txtTrim.TabIndex = 8;
			//
			//Label4
			//
			this.Label4.AutoSize = true;
			this.Label4.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label4.Location = new System.Drawing.Point(31, 188);
			this.Label4.Name = "Label4";
			this.Label4.Size = new System.Drawing.Size(35, 16);
			this.Label4.TabIndex = 7;
			this.Label4.Text = "Trim";
			//
			//txtInsert
			//
			this.txtInsert.Enabled = false;
			this.txtInsert.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtInsert.Location = new System.Drawing.Point(124, 214);
			this.txtInsert.Name = "txtInsert";
			this.txtInsert.Size = new System.Drawing.Size(210, 23);
			this.txtInsert.TabIndex = 10;
			//
			//Label5
			//
			this.Label5.AutoSize = true;
			this.Label5.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label5.Location = new System.Drawing.Point(31, 217);
			this.Label5.Name = "Label5";
			this.Label5.Size = new System.Drawing.Size(41, 16);
			this.Label5.TabIndex = 9;
			this.Label5.Text = "Insert";
			//
			//txtRemove
			//
			this.txtRemove.Enabled = false;
			this.txtRemove.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtRemove.Location = new System.Drawing.Point(124, 243);
			this.txtRemove.Name = "txtRemove";
			this.txtRemove.Size = new System.Drawing.Size(210, 23);
			this.txtRemove.TabIndex = 12;
			//
			//Label6
			//
			this.Label6.AutoSize = true;
			this.Label6.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label6.Location = new System.Drawing.Point(31, 246);
			this.Label6.Name = "Label6";
			this.Label6.Size = new System.Drawing.Size(54, 16);
			this.Label6.TabIndex = 11;
			this.Label6.Text = "Remove";
			//
			//txtSubstring
			//
			this.txtSubstring.Enabled = false;
			this.txtSubstring.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtSubstring.Location = new System.Drawing.Point(124, 272);
			this.txtSubstring.Name = "txtSubstring";
			this.txtSubstring.Size = new System.Drawing.Size(210, 23);
			this.txtSubstring.TabIndex = 14;
			//
			//Label7
			//
			this.Label7.AutoSize = true;
			this.Label7.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label7.Location = new System.Drawing.Point(31, 275);
			this.Label7.Name = "Label7";
			this.Label7.Size = new System.Drawing.Size(62, 16);
			this.Label7.TabIndex = 13;
			this.Label7.Text = "Substring";
			//
			//txtIndexOf
			//
			this.txtIndexOf.Enabled = false;
			this.txtIndexOf.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtIndexOf.Location = new System.Drawing.Point(124, 304);
			this.txtIndexOf.Name = "txtIndexOf";
			this.txtIndexOf.Size = new System.Drawing.Size(210, 23);
			this.txtIndexOf.TabIndex = 16;
			//
			//Label8
			//
			this.Label8.AutoSize = true;
			this.Label8.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label8.Location = new System.Drawing.Point(31, 307);
			this.Label8.Name = "Label8";
			this.Label8.Size = new System.Drawing.Size(52, 16);
			this.Label8.TabIndex = 15;
			this.Label8.Text = "IndexOf";
			//
			//txtIsNumber
			//
			this.txtIsNumber.Enabled = false;
			this.txtIsNumber.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtIsNumber.Location = new System.Drawing.Point(124, 335);
			this.txtIsNumber.Name = "txtIsNumber";
			this.txtIsNumber.Size = new System.Drawing.Size(210, 23);
			this.txtIsNumber.TabIndex = 18;
			//
			//Label9
			//
			this.Label9.AutoSize = true;
			this.Label9.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label9.Location = new System.Drawing.Point(31, 338);
			this.Label9.Name = "Label9";
			this.Label9.Size = new System.Drawing.Size(62, 16);
			this.Label9.TabIndex = 17;
			this.Label9.Text = "isNumber";
			//
			//txtReplace
			//
			this.txtReplace.Enabled = false;
			this.txtReplace.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtReplace.Location = new System.Drawing.Point(124, 366);
			this.txtReplace.Name = "txtReplace";
			this.txtReplace.Size = new System.Drawing.Size(210, 23);
			this.txtReplace.TabIndex = 20;
			//
			//Label10
			//
			this.Label10.AutoSize = true;
			this.Label10.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label10.Location = new System.Drawing.Point(31, 369);
			this.Label10.Name = "Label10";
			this.Label10.Size = new System.Drawing.Size(53, 16);
			this.Label10.TabIndex = 19;
			this.Label10.Text = "Replace";
			//
			//txtLength
			//
			this.txtLength.Enabled = false;
			this.txtLength.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
			this.txtLength.Location = new System.Drawing.Point(124, 98);
			this.txtLength.Name = "txtLength";
			this.txtLength.Size = new System.Drawing.Size(210, 23);
			this.txtLength.TabIndex = 24;
			//
			//Label12
			//
			this.Label12.AutoSize = true;
			this.Label12.Font = new System.Drawing.Font("Tahoma", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 222);
			this.Label12.Location = new System.Drawing.Point(31, 101);
			this.Label12.Name = "Label12";
			this.Label12.Size = new System.Drawing.Size(46, 16);
			this.Label12.TabIndex = 23;
			this.Label12.Text = "Length";
			//
			//Form1
			//
			this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(395, 424);
			this.Controls.Add(this.txtLength);
			this.Controls.Add(this.Label12);
			this.Controls.Add(this.txtReplace);
			this.Controls.Add(this.Label10);
			this.Controls.Add(this.txtIsNumber);
			this.Controls.Add(this.Label9);
			this.Controls.Add(this.txtIndexOf);
			this.Controls.Add(this.Label8);
			this.Controls.Add(this.txtSubstring);
			this.Controls.Add(this.Label7);
			this.Controls.Add(this.txtRemove);
			this.Controls.Add(this.Label6);
			this.Controls.Add(this.txtInsert);
			this.Controls.Add(this.Label5);
			this.Controls.Add(this.txtTrim);
			this.Controls.Add(this.Label4);
			this.Controls.Add(this.txtLower);
			this.Controls.Add(this.Label3);
			this.Controls.Add(this.Button1);
			this.Controls.Add(this.txtUpper);
			this.Controls.Add(this.Label2);
			this.Controls.Add(this.Label1);
			this.Controls.Add(this.TextString);
			this.Name = "Form1";
			this.Text = "Form1";
			this.ResumeLayout(false);
			this.PerformLayout();

		}
		#endregion

		private void Button1_Click(object sender, EventArgs e)
		{
			txtInput = TextString.Text;
			// Length counts spaces too, so "  ab " gives 5 while the Trim box shows "ab".
			txtLength.Text = txtInput.Length.ToString();
			txtUpper.Text = txtInput.ToUpper();
			txtLower.Text = txtInput.ToLower();
			txtTrim.Text = txtInput.Trim();
			txtInsert.Text = txtInput.Insert(0, "I'm studying");
			// Text too short for Remove(0, 4) or Substring(1, 2) leaves that result empty.
			txtRemove.Text = txtInput.Length >= 4 ? txtInput.Remove(0, 4) : "";
			// Substring(1, 2) takes the characters at indexes 1 and 2, so "Hello" gives "el".
			txtSubstring.Text = txtInput.Length >= 3 ? txtInput.Substring(1, 2) : "";
			// The search is case-sensitive, so "Program" gives 0 but "program" shows "Not
			// found...".
			txtIndexOf.Text = txtInput.IndexOf("Pro").ToString();
			if (txtIndexOf.Text == "-1") {
				txtIndexOf.Text = "Not found...";
			}
			if (!Information.IsNumeric(txtInput)) {
				txtIsNumber.Text = "Error in number";
			} else {
				txtIsNumber.Text = "This value is number";
			}
			// Every "VB" is replaced, not only the first.
			txtReplace.Text = txtInput.Replace("VB", "Visual Basic");
		}
	}
}
