/*
 * A small data-entry form: boxes for model, CPU, RAM and price feed a Save button that appends
 * them as one comma-separated record to a text file and then clears the boxes for the next entry.
 * The constructor first records the new instance in a static list of weak references, then
 * InitializeComponent builds the controls through the properties below. The setters for the two
 * buttons also attach their Click handlers, so creating a button and wiring its event happen in
 * one step. Cancel closes the form without writing anything.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace _9_02
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class menu1 : System.Windows.Forms.Form
    {
        private IContainer components;

        [AccessedThroughProperty("Label6")]
        private Label _Label6;

        [AccessedThroughProperty("Label5")]
        private Label _Label5;

        [AccessedThroughProperty("Label2")]
        private Label _Label2;

        [AccessedThroughProperty("BtnCancel")]
        private Button _BtnCancel;

        [AccessedThroughProperty("BtnSave")]
        private Button _BtnSave;

        [AccessedThroughProperty("Label1")]
        private Label _Label1;

        [AccessedThroughProperty("TextBox1")]
        private TextBox _TextBox1;

        [AccessedThroughProperty("TextBox2")]
        private TextBox _TextBox2;

        [AccessedThroughProperty("TextBox3")]
        private TextBox _TextBox3;

        [AccessedThroughProperty("TextBox4")]
        private TextBox _TextBox4;

        [global::System.Diagnostics.DebuggerNonUserCode()]
        public menu1() : base()
        {
            // Registration comes before InitializeComponent, so the instance is in the shared list
            // even if building the controls later throws.
            __ENCAddToList(this);
            InitializeComponent();
        }

        [global::System.Diagnostics.DebuggerNonUserCode()]
        private static void __ENCAddToList(object value)
        {
            var list = __ENCList;
            // The list is static and shared by every menu1 instance, so adding and compacting are
            // done under a lock on it.
            lock (list)
            {
                // Dead entries are purged only when the list is full. Example: capacity 4 with one
                // collected form leaves 3 entries and capacity 3, and Add then grows the capacity
                // to 6. With all 4 alive, nothing is removed and Add grows it to 8.
                if (list.Count == list.Capacity)
                {
                    int j = 0;
                    // Live references are shifted down to index j in place, so their relative
                    // order is kept and the tail from j onward holds only stale slots.
                    for (int i = 0; i < list.Count; i++)
                    {
                        if (list[i].IsAlive)
                        {
                            if (i != j)
                                list[j] = list[i];
                            j++;
                        }
                    }
                    list.RemoveRange(j, list.Count - j);
                    list.Capacity = list.Count;
                }

                list.Add(new WeakReference(value));
            }
        }

        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                // Components are released only on an explicit Dispose, not from the finalizer
                // path, where disposing is false.
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                // The finally block makes sure the base form is disposed even if releasing the
                // components throws.
                base.Dispose(disposing);
            }
        }

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.
        // Do not modify it using the code editor.
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            Label6 = new Label();
            Label5 = new Label();
            Label2 = new Label();
            BtnCancel = new Button();
            BtnSave = new Button();
            Label1 = new Label();
            TextBox1 = new TextBox();
            TextBox2 = new TextBox();
            TextBox3 = new TextBox();
            TextBox4 = new TextBox();
            SuspendLayout();
            // 
            // Label6
            // 
            Label6.AutoSize = true;
            Label6.Font = new Font("TH SarabunPSK", 18.0f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Label6.Location = new Point(85, 148);
            Label6.Name = "Label6";
            Label6.Size = new Size(46, 27);
            Label6.TabIndex = 41;
            Label6.Text = "Price";
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.Font = new Font("TH SarabunPSK", 18.0f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Label5.Location = new Point(85, 108);
            Label5.Name = "Label5";
            Label5.Size = new Size(44, 27);
            Label5.TabIndex = 40;
            Label5.Text = "RAM";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new Font("TH SarabunPSK", 18.0f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Label2.Location = new Point(85, 68);
            Label2.Name = "Label2";
            Label2.Size = new Size(42, 27);
            Label2.TabIndex = 38;
            Label2.Text = "CPU";
            // 
            // BtnCancel
            // 
            BtnCancel.Font = new Font("Tahoma", 11.25f, FontStyle.Regular, GraphicsUnit.Point, 222);
            BtnCancel.Location = new Point(160, 220);
            BtnCancel.Name = "BtnCancel";
            BtnCancel.Size = new Size(129, 43);
            BtnCancel.TabIndex = 34;
            BtnCancel.Text = "Cancel / Return";
            BtnCancel.UseVisualStyleBackColor = true;
            // 
            // BtnSave
            // 
            BtnSave.Font = new Font("Tahoma", 11.25f, FontStyle.Regular, GraphicsUnit.Point, 222);
            BtnSave.Location = new Point(305, 220);
            BtnSave.Name = "BtnSave";
            BtnSave.Size = new Size(101, 43);
            BtnSave.TabIndex = 35;
            BtnSave.Text = "Save";
            BtnSave.UseVisualStyleBackColor = true;
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Font = new Font("TH SarabunPSK", 18.0f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Label1.Location = new Point(85, 25);
            Label1.Name = "Label1";
            Label1.Size = new Size(59, 27);
            Label1.TabIndex = 36;
            Label1.Text = "Model";
            // 
            // TextBox1
            // 
            TextBox1.Font = new Font("Tahoma", 12.0f, FontStyle.Regular, GraphicsUnit.Point, 222);
            TextBox1.Location = new Point(169, 27);
            TextBox1.Name = "TextBox1";
            TextBox1.Size = new Size(120, 27);
            TextBox1.TabIndex = 42;
            // 
            // TextBox2
            // 
            TextBox2.Font = new Font("Tahoma", 12.0f, FontStyle.Regular, GraphicsUnit.Point, 222);
            TextBox2.Location = new Point(169, 70);
            TextBox2.Name = "TextBox2";
            TextBox2.Size = new Size(168, 27);
            TextBox2.TabIndex = 43;
            // 
            // TextBox3
            // 
            TextBox3.Font = new Font("Tahoma", 12.0f, FontStyle.Regular, GraphicsUnit.Point, 222);
            TextBox3.Location = new Point(169, 110);
            TextBox3.Name = "TextBox3";
            TextBox3.Size = new Size(120, 27);
            TextBox3.TabIndex = 44;
            // 
            // TextBox4
            // 
            TextBox4.Font = new Font("Tahoma", 12.0f, FontStyle.Regular, GraphicsUnit.Point, 222);
            TextBox4.Location = new Point(169, 150);
            TextBox4.Name = "TextBox4";
            TextBox4.Size = new Size(120, 27);
            TextBox4.TabIndex = 45;
            // 
            // menu1
            // 
            AutoScaleDimensions = new SizeF(6.0f, 13.0f);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(436, 290);
            Controls.Add(TextBox4);
            Controls.Add(TextBox3);
            Controls.Add(TextBox2);
            Controls.Add(TextBox1);
            Controls.Add(Label6);
            Controls.Add(Label5);
            Controls.Add(Label2);
            Controls.Add(BtnCancel);
            Controls.Add(BtnSave);
            Controls.Add(Label1);
            Name = "menu1";
            Text = "menu1";
            ResumeLayout(false);
            PerformLayout();
        }

        internal virtual Label Label6 { [DebuggerNonUserCode] get { return _Label6; } [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set { _Label6 = value; } }

        internal virtual Label Label5 { [DebuggerNonUserCode] get { return _Label5; } [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set { _Label5 = value; } }

        internal virtual Label Label2 { [DebuggerNonUserCode] get { return _Label2; } [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set { _Label2 = value; } }

        /// <summary>
        /// The setter builds a fresh delegate to BtnCancel_Click. Delegates compare equal by target
        /// and method, so the -= removes the handler from the old button before the field changes.
        /// Assigning null detaches the old button and attaches nothing.
        /// </summary>
        internal virtual Button BtnCancel { [DebuggerNonUserCode] get { return _BtnCancel; } [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set { EventHandler value_Click = new EventHandler(BtnCancel_Click); if (_BtnCancel != null) { _BtnCancel.Click -= value_Click; } _BtnCancel = value; if (_BtnCancel != null) { _BtnCancel.Click += value_Click; } } }

        internal virtual Button BtnSave { [DebuggerNonUserCode] get { return _BtnSave; } [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set { EventHandler value_Click = new EventHandler(BtnSave_Click); if (_BtnSave != null) { _BtnSave.Click -= value_Click; } _BtnSave = value; if (_BtnSave != null) { _BtnSave.Click += value_Click; } } }

        internal virtual Label Label1 { [DebuggerNonUserCode] get { return _Label1; } [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set { _Label1 = value; } }

        internal virtual TextBox TextBox1 { [DebuggerNonUserCode] get { return _TextBox1; } [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set { _TextBox1 = value; } }

        internal virtual TextBox TextBox2 { [DebuggerNonUserCode] get { return _TextBox2; } [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set { _TextBox2 = value; } }

        internal virtual TextBox TextBox3 { [DebuggerNonUserCode] get { return _TextBox3; } [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set { _TextBox3 = value; } }

        internal virtual TextBox TextBox4 { [DebuggerNonUserCode] get { return _TextBox4; } [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set { _TextBox4 = value; } }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void BtnSave_Click(object sender, EventArgs e)
        {
            // The price is converted before the file is opened, so text that is not a number
            // throws here, leaving the fields unchanged and file number 1 free.
            double price = Conversions.ToDouble(TextBox4.Text);
            // FileOpen in Append mode creates the file if it is missing and writes at its end.
            // File number 1 is the handle that WriteLine and FileClose below must use.
            FileSystem.FileOpen(1, @"d:\comSet.txt", OpenMode.Append);
            // WriteLine writes the three text fields as quoted strings and the price as a number,
            // separated by commas, so the file can be read back field by field.
            FileSystem.WriteLine(1, TextBox1.Text, TextBox2.Text, TextBox3.Text, price);
            // Closing here flushes the line and frees file number 1.
            FileSystem.FileClose(1);
            // The boxes are cleared only after the record is written, so if opening or writing
            // throws, the typed values remain.
            TextBox1.Clear();
            TextBox2.Clear();
            TextBox3.Clear();
            TextBox4.Clear();
            // Focus goes back to the model box so the next record can be typed straight away.
            TextBox1.Focus();
        }

        private void BtnCancel_Click(object sender, EventArgs e)
        {
            // Close discards whatever is still typed in the boxes.
            Close();
        }

        /// <summary>
        /// Weak references let closed forms be collected even though this static list still points
        /// to them.
        /// </summary>
        private static List<WeakReference> __ENCList = new List<WeakReference>();
    }
}
