/*
 * Defines the contract between a host application and its plugins: each plugin receives the host
 * through Initialize, and the host exposes folders, the loaded file as bytes and text, address
 * adjustment, string type checks and menu entries for plugin forms. AddressLabelPair stores an
 * address with its label.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace PluginSystem
{
    public interface IPlugin
    {
        void Initialize(IHost host);
    }

    public interface IHost
    {
        string PluginFolder { get; }
        string DataFolder { get; }
        byte[] file { get; set; }
        string CleanFile { get; set; }

        uint AdjustEU(uint address, int offset = 80);
        bool isByte(string @in);
        bool isWord(string @in);
        bool isDWord(string @in);
        bool isFloat(string @in);
        void AddMenuItem(string text, Form form);
        void UncheckMenuItem(Form form);
    }

    public struct AddressLabelPair
    {
        private uint addr;
        private string lbl;

        public uint Address { get { return addr; } }
        public string Label { get { return lbl; } }

        public AddressLabelPair(uint Address, string Label)
        {
            addr = Address;
            lbl = Label;
        }

        /// <summary>
        /// Parses "label=number": for example "Start=16" gives label "Start" and address 16. Text
        /// after a second '=' is ignored. A line without '=' throws at the [1] index, and a
        /// non-numeric address makes ToUInteger throw.
        /// </summary>
        public AddressLabelPair(string Line)
        {
            lbl = Line.Split('=')[0];
            addr = Conversions.ToUInteger(Line.Split('=')[1]);
        }
    }
}
