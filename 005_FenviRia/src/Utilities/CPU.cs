/*
 * Emulates a few x86 instructions on four 32-bit registers, so that register arithmetic gives the
 * same bits in C#. The 16- and 8-bit names are views on the same array: AX is the low 16 bits of
 * EAX, AL bits 0 to 7 and AH bits 8 to 15. Writing a part keeps the other bits. The arithmetic and
 * shift instructions set carry, and most of them set parity from the low byte of the result. MOV,
 * RCR, ROR and XCHG leave parity as it was, and only RCR, ROR and the arithmetic, shift and XOR
 * instructions touch carry.
 */
namespace FenviRia.Utilities
{
    /// <summary>
    /// Models the few x86 registers and instructions TurboDBCrypt is written in: the general
    /// registers with their 16- and 8-bit parts, and the carry and parity flags. Parity is set
    /// when the low byte of the last result has an even number of one bits.
    /// </summary>
    internal class CPU
    {
        public enum EXRegister { EAX, EBX, ECX, EDX }
        public enum XRegister { AX, BX, CX, DX }
        /// <summary>
        /// The order matters: the ordinal divided by 2 picks the register, and an even ordinal
        /// means the low byte, an odd one the high byte; CH is 5, so it is bits 8 to 15 of regs[2].
        /// </summary>
        public enum Register { AL, AH, BL, BH, CL, CH, DL, DH }

        /// <summary>
        /// Indexed by the EXRegister and XRegister ordinals, so EAX, AX, AL and AH all share
        /// regs[0].
        /// </summary>
        private readonly uint[] regs = new uint[4];
        private bool carry;
        private bool parity;

        public void Reset()
        {
            for (int i = 0; i < regs.Length; i++) regs[i] = 0;
            carry = false;
            parity = false;
        }

        public bool Carry { get { return carry; } }
        public bool Parity { get { return parity; } }

        public uint EAX { get { return regs[0]; } }
        public uint EBX { get { return regs[1]; } }
        public uint ECX { get { return regs[2]; } }
        public uint EDX { get { return regs[3]; } }
        public ushort AX { get { return Get(XRegister.AX); } }
        public ushort BX { get { return Get(XRegister.BX); } }
        public ushort CX { get { return Get(XRegister.CX); } }
        public ushort DX { get { return Get(XRegister.DX); } }
        public byte AL { get { return Get(Register.AL); } }
        public byte AH { get { return Get(Register.AH); } }
        public byte BL { get { return Get(Register.BL); } }
        public byte BH { get { return Get(Register.BH); } }
        public byte CL { get { return Get(Register.CL); } }
        public byte CH { get { return Get(Register.CH); } }
        public byte DL { get { return Get(Register.DL); } }
        public byte DH { get { return Get(Register.DH); } }

        public static bool CalcParity(byte value)
        {
            int bits = 0;
            for (int i = 0; i < 8; i++) if ((value & (1 << i)) != 0) bits++;
            // An even count gives true: 0x03 has two one bits and gives true, 0x07 has three and
            // gives false.
            return (bits % 2) == 0;
        }

        private ushort Get(XRegister r) { return (ushort)regs[(int)r]; }
        /// <summary>
        /// The upper 16 bits are kept, as when only AX is written.
        /// </summary>
        private void Set(XRegister r, ushort v) { regs[(int)r] = (regs[(int)r] & 0xFFFF0000u) | v; }
        private byte Get(Register r)
        {
            uint v = regs[(int)r / 2];
            return ((int)r % 2 == 0) ? (byte)v : (byte)(v >> 8);
        }
        private void Set(Register r, byte v)
        {
            int i = (int)r / 2;
            if ((int)r % 2 == 0) regs[i] = (regs[i] & 0xFFFFFF00u) | v;
            else regs[i] = (regs[i] & 0xFFFF00FFu) | ((uint)v << 8);
        }
        /// <summary>
        /// Only the low byte of the result decides parity.
        /// </summary>
        private void Flags(uint result) { parity = CalcParity((byte)result); }

        public void MOV(EXRegister r, uint v) { regs[(int)r] = v; }
        public void MOV(XRegister r, ushort v) { Set(r, v); }
        public void MOV(Register r, byte v) { Set(r, v); }

        /// <summary>
        /// Each XOR form clears carry and sets parity from its result.
        /// </summary>
        public void XOR(EXRegister r, uint v) { regs[(int)r] ^= v; carry = false; Flags(regs[(int)r]); }
        public void XOR(XRegister r, ushort v) { Set(r, (ushort)(Get(r) ^ v)); carry = false; Flags(Get(r)); }
        public void XOR(Register r, byte v) { Set(r, (byte)(Get(r) ^ v)); carry = false; Flags(Get(r)); }

        public void SHR(EXRegister r, int n)
        {
            uint v = regs[(int)r];
            if (n == 0) return;
            // Carry is the last bit shifted out: for v = 6 and n = 2, bit 1 of v is 1, so carry is
            // set and the result is 1.
            carry = ((v >> (n - 1)) & 1) != 0;
            regs[(int)r] = v >> n;
            Flags(regs[(int)r]);
        }

        public void SHL(XRegister r, int n)
        {
            if (n == 0) return;
            uint v = Get(r);
            // Carry is the last bit pushed past bit 15: for AX = 0x4000 and n = 2, v << 1 is
            // 0x8000, so carry is set and AX becomes 0.
            carry = ((v << (n - 1)) & 0x8000) != 0;
            Set(r, (ushort)(v << n));
            Flags(Get(r));
        }

        public void ADD(XRegister r, ushort v)
        {
            // The sum is made in 32 bits so the overflow can be seen: 0xFFFF + 1 gives 0x10000,
            // which sets carry and leaves AX at 0.
            uint s = (uint)Get(r) + v;
            carry = s > 0xFFFF;
            Set(r, (ushort)s);
            Flags(s);
        }

        /// <summary>
        /// Works on a byte of the caller, not a register, with the same carry and parity rules.
        /// </summary>
        public void ADD(ref byte target, byte v)
        {
            uint s = (uint)target + v;
            carry = s > 0xFF;
            target = (byte)s;
            Flags(s);
        }

        public void SUB(ref byte target, byte v)
        {
            // Carry acts as a borrow: 3 minus 5 leaves 254 with carry set.
            carry = v > target;
            target = (byte)(target - v);
            Flags(target);
        }

        public void ADC(XRegister r, ushort v)
        {
            // The carry from an earlier step is added in, so multi-word sums can be chained: ADD
            // the low words first, then ADC the high words.
            uint s = (uint)Get(r) + v + (carry ? 1u : 0u);
            carry = s > 0xFFFF;
            Set(r, (ushort)s);
            Flags(s);
        }

        public void ADC(Register r, byte v)
        {
            uint s = (uint)Get(r) + v + (carry ? 1u : 0u);
            carry = s > 0xFF;
            Set(r, (byte)s);
            Flags(s);
        }

        /// <summary>Rotates right through the carry flag.</summary>
        public void RCR(XRegister r, int n)
        {
            ushort v = Get(r);
            // A 17-bit rotation through carry: with AX = 1, carry clear and n = 1, AX becomes 0
            // and carry is set.
            for (int i = 0; i < n; i++)
            {
                bool low = (v & 1) != 0;
                v = (ushort)((v >> 1) | (carry ? 0x8000 : 0));
                carry = low;
            }
            Set(r, v);
        }

        public void ROR(XRegister r, int n)
        {
            ushort v = Get(r);
            for (int i = 0; i < n; i++)
            {
                bool low = (v & 1) != 0;
                // The bit that leaves the bottom comes back in at the top and is also copied into
                // carry, so carry ends equal to the last bit rotated.
                v = (ushort)((v >> 1) | (low ? 0x8000 : 0));
                carry = low;
            }
            Set(r, v);
        }

        public void XCHG(Register a, Register b)
        {
            // The first value is saved before either write, so swapping the two halves of one
            // register, such as AL and AH, works too.
            byte t = Get(a);
            Set(a, Get(b));
            Set(b, t);
        }
    }
}
