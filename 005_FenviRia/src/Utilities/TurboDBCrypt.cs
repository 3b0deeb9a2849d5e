/*
 * Applies a reversible, in-place byte cipher to data[index..index+size), keyed by a 32-bit code.
 * The code's low 16 bits seed a BX state and its high 16 bits seed a DX state. For every byte the
 * state advances, the byte is shifted by DH, and the result is mixed back into the state. Each
 * method runs three such passes, and each pass restarts from the seeds with its own four
 * constants. Encrypt3, Decrypt3 and Decrypt2 issue the steps as calls on a CPU emulator, while
 * Encrypt and Decrypt compute them with ushort arithmetic in EncryptDecryptLoop1.
 */
namespace FenviRia.Utilities
{
	internal class TurboDBCrypt
	{
		/// <summary>
		/// Encrypt3, Decrypt3 and Decrypt2 share this one emulator and each resets it first, so
		/// calls on one instance must not overlap.
		/// </summary>
		private CPU cpu;
		public TurboDBCrypt()
		{
			cpu = new CPU();
		}

		public void Encrypt3(byte[] data, int index, int size, uint code)
		{
			cpu.Reset();
			cpu.XOR(CPU.EXRegister.ECX, cpu.ECX);
			cpu.MOV(CPU.EXRegister.EAX, code);
			cpu.MOV(CPU.XRegister.BX, cpu.AX);
			cpu.SHR(CPU.EXRegister.EAX, 16);
			cpu.MOV(CPU.XRegister.DX, cpu.AX);
			cpu.MOV(CPU.XRegister.CX, (ushort)size);
			// The seeds are saved so the second and third passes restart from the same key state
			// instead of continuing from where the previous pass ended.
			ushort bx = cpu.BX;
			ushort dx = cpu.DX; 
			for (int i = index; i < index + size; i++)
			{
				// Advances the 32-bit state: DX gets a constant added, then BX gets a constant
				// plus DX's carry. The shift and the rotate through carry move BX's top bit into
				// DX's top bit and DX's bottom bit into BL.
				cpu.ADD(CPU.XRegister.DX, 39339);
				cpu.ADC(CPU.XRegister.BX, 48655);
				cpu.SHL(CPU.XRegister.BX, 1);
				cpu.RCR(CPU.XRegister.DX, 1);
				cpu.ADC(CPU.Register.BL, 0);
				// The flag comes from the BL adjustment just above, so whether the extra
				// scrambling runs depends on the low state byte.
				if (cpu.Parity)
				{
					cpu.XOR(CPU.XRegister.BX, 13462);
					cpu.XOR(CPU.XRegister.DX, 58680);
					cpu.XCHG(CPU.Register.BH, CPU.Register.DL);
					cpu.ROR(CPU.XRegister.DX, 1);
				}
				// Adds DH to the byte, then folds the resulting ciphertext into BL and BL into DH,
				// so the key bytes for later positions depend on earlier ciphertext.
				cpu.ADD(ref data[i], cpu.DH);
				cpu.XOR(CPU.Register.BL, data[i]);
				cpu.XOR(CPU.Register.DH, cpu.BL);
			}

			cpu.MOV(CPU.XRegister.DX, dx);
			cpu.MOV(CPU.XRegister.BX, bx);
			// The middle pass walks the range backwards, so its chaining runs from the last byte
			// to the first.
			for (int i = (index + size - 1); i >= index; i--)
			{
				cpu.ADD(CPU.XRegister.DX, 9031);
				cpu.ADC(CPU.XRegister.BX, 52501);
				cpu.SHL(CPU.XRegister.BX, 1);
				cpu.RCR(CPU.XRegister.DX, 1);
				cpu.ADC(CPU.Register.BL, 0);
				if (cpu.Parity)
				{
					cpu.XOR(CPU.XRegister.BX, 10174);
					cpu.XOR(CPU.XRegister.DX, 33709);
					cpu.XCHG(CPU.Register.BH, CPU.Register.DL);
					cpu.ROR(CPU.XRegister.DX, 1);
				}
				cpu.ADD(ref data[i], cpu.DH);
				cpu.XOR(CPU.Register.BL, data[i]);
				cpu.XOR(CPU.Register.DH, cpu.BL);
			}

			cpu.MOV(CPU.XRegister.DX, dx);
			cpu.MOV(CPU.XRegister.BX, bx);
			for (int i = index; i < index + size; i++)
			{
				cpu.ADD(CPU.XRegister.DX, 7457);
				cpu.ADC(CPU.XRegister.BX, 18168);
				cpu.SHL(CPU.XRegister.BX, 1);
				cpu.RCR(CPU.XRegister.DX, 1);
				cpu.ADC(CPU.Register.BL, 0);
				if (cpu.Parity)
				{
					cpu.XOR(CPU.XRegister.BX, 29503);
					cpu.XOR(CPU.XRegister.DX, 34743);
					cpu.XCHG(CPU.Register.BH, CPU.Register.DL);
					cpu.ROR(CPU.XRegister.DX, 1);
				}
				cpu.ADD(ref data[i], cpu.DH);
				cpu.XOR(CPU.Register.BL, data[i]);
				cpu.XOR(CPU.Register.DH, cpu.BL);
			}
		}

		public void Decrypt3(byte[] data, int index, int size, uint code)
		{
			cpu.Reset();
			cpu.XOR(CPU.EXRegister.ECX, cpu.ECX);
			cpu.MOV(CPU.EXRegister.EAX, code);
			cpu.MOV(CPU.XRegister.BX, cpu.AX);
			cpu.SHR(CPU.EXRegister.EAX, 16);
			cpu.MOV(CPU.XRegister.DX, cpu.AX);
			ushort bx = cpu.BX;
			ushort dx = cpu.DX; 
			// Passes are undone in reverse order, so this first loop uses the constants of
			// Encrypt3's last pass.
			for (int i = index; i < index + size; i++)
			{
				cpu.ADD(CPU.XRegister.DX, 7457);
				cpu.ADC(CPU.XRegister.BX, 18168);
				cpu.SHL(CPU.XRegister.BX, 1);
				cpu.RCR(CPU.XRegister.DX, 1);
				cpu.ADC(CPU.Register.BL, 0);
				if (cpu.Parity)
				{
					cpu.XOR(CPU.XRegister.BX, 29503);
					cpu.XOR(CPU.XRegister.DX, 34743);
					cpu.XCHG(CPU.Register.BH, CPU.Register.DL);
					cpu.ROR(CPU.XRegister.DX, 1);
				}
				// BL takes the ciphertext before DH is subtracted, just as Encrypt3 folds in the
				// byte after adding, so both sides follow the same state sequence.
				cpu.XOR(CPU.Register.BL, data[i]);
				cpu.SUB(ref data[i], cpu.DH);
				cpu.XOR(CPU.Register.DH, cpu.BL);
			}

			cpu.MOV(CPU.XRegister.BX, bx);
			cpu.MOV(CPU.XRegister.DX, dx);
			for (int i = (index + size - 1); i >= index; i--)
			{
				cpu.ADD(CPU.XRegister.DX, 9031);
				cpu.ADC(CPU.XRegister.BX, 52501);
				cpu.SHL(CPU.XRegister.BX, 1);
				cpu.RCR(CPU.XRegister.DX, 1);
				cpu.ADC(CPU.Register.BL, 0);
				if (cpu.Parity)
				{
					cpu.XOR(CPU.XRegister.BX, 10174);
					cpu.XOR(CPU.XRegister.DX, 33709);
					cpu.XCHG(CPU.Register.BH, CPU.Register.DL);
					cpu.ROR(CPU.XRegister.DX, 1);
				}
				cpu.XOR(CPU.Register.BL, data[i]);
				cpu.SUB(ref data[i], cpu.DH);
				cpu.XOR(CPU.Register.DH, cpu.BL);
			}

			cpu.MOV(CPU.XRegister.BX, bx);
			cpu.MOV(CPU.XRegister.DX, dx);
			for (int i = index; i < index + size; i++)
			{
				cpu.ADD(CPU.XRegister.DX, 39339);
				cpu.ADC(CPU.XRegister.BX, 48655);
				cpu.SHL(CPU.XRegister.BX, 1);
				cpu.RCR(CPU.XRegister.DX, 1);
				cpu.ADC(CPU.Register.BL, 0);
				if (cpu.Parity)
				{
					cpu.XOR(CPU.XRegister.BX, 13462);
					cpu.XOR(CPU.XRegister.DX, 58680);
					cpu.XCHG(CPU.Register.BH, CPU.Register.DL);
					cpu.ROR(CPU.XRegister.DX, 1);
				}
				cpu.XOR(CPU.Register.BL, data[i]);
				cpu.SUB(ref data[i], cpu.DH);
				cpu.XOR(CPU.Register.DH, cpu.BL);
			}
		}

		private void DecryptLoop2(byte[] data, int index, int size,
			ushort c1, ushort c2, ushort c3, ushort c4, int delta)
		{
			// A negative delta walks from the last byte down to index; endIndex is one step past
			// the final position, so a size of 0 runs no iterations.
			var startIndex = delta > 0 ? index : (index+size-1);
			var endIndex = delta > 0 ? (index+size) : (index-1);
			for (var i = startIndex; i != endIndex; i += delta)
			{
				cpu.ADD(CPU.XRegister.DX, c1);
				cpu.ADC(CPU.XRegister.BX, c2);
				cpu.SHL(CPU.XRegister.BX, 1);
				cpu.RCR(CPU.XRegister.DX, 1);
				cpu.ADC(CPU.Register.BL, 0);
				if (cpu.Parity) {
					cpu.XOR(CPU.XRegister.BX, c3);
					cpu.XOR(CPU.XRegister.DX, c4);
					cpu.XCHG(CPU.Register.BH, CPU.Register.DL);
					cpu.ROR(CPU.XRegister.DX, 1);
				}
				cpu.XOR(CPU.Register.BL, data[i]);
				cpu.SUB(ref data[i], cpu.DH);
				cpu.XOR(CPU.Register.DH, cpu.BL);
			}
		}

		public void Decrypt2(byte[] data, int index, int size, uint code)
		{
			cpu.Reset();
			cpu.XOR(CPU.EXRegister.ECX, cpu.ECX);
			cpu.MOV(CPU.EXRegister.EAX, code);
			cpu.MOV(CPU.XRegister.BX, cpu.AX);
			cpu.SHR(CPU.EXRegister.EAX, 16);
			cpu.MOV(CPU.XRegister.DX, cpu.AX);
			var bx = cpu.BX;
			var dx = cpu.DX;
			// Runs the same three passes as Decrypt3, and the seeds are restored before each one.
			DecryptLoop2(data, index, size, 7457, 18168, 29503, 34743, 1);
			cpu.MOV(CPU.XRegister.BX, bx);
			cpu.MOV(CPU.XRegister.DX, dx);
			DecryptLoop2(data, index, size, 9031, 52501, 10174, 33709, -1);
			cpu.MOV(CPU.XRegister.BX, bx);
			cpu.MOV(CPU.XRegister.DX, dx);
			DecryptLoop2(data, index, size, 39339, 48655, 13462, 58680, 1);
		}


		private void EncryptDecryptLoop1(byte[] data, int index, int size, ushort bx, ushort dx,
			ushort c1, ushort c2, ushort c3, ushort c4, int delta, bool decrypt)
		{
			var startIndex = delta > 0 ? index : (index + size - 1);
			var endIndex = delta > 0 ? (index + size) : (index - 1);
			int n;
			bool flag;
			for (var i = startIndex; i != endIndex; i += delta)
			{
				// Example for code 0x12345678: dx is 4660, and 4660 + 39339 = 43999, which is not
				// above 0xFFFF, so no carry is added to bx.
				n = dx + c1;
				flag = n > 0xFFFF;
				dx = (ushort)n;
				n = bx + c2 + (flag ? 1 : 0);
				flag = n > 0xFFFF;
				bx = (ushort)n;
				// The carry from the BX addition is replaced here by BX's old top bit, as a left
				// shift would set it; that bit becomes DX's new top bit.
				flag = bx >= 0x8000;
				bx <<= 1;
				var flag2 = (dx & 0x1) != 0;
				dx >>= 1;
				if (flag) dx |= 0x8000;
				flag = flag2;
				// Adds DX's shifted-out bit to the low byte only, so 0xFF wraps to 0x00 and the
				// high byte stays unchanged.
				if (flag) bx = (ushort)((bx & 0xFF00) | ((byte)(bx + 1)));
				if (CPU.CalcParity((byte)bx))
				{
					bx ^= c3;
					dx ^= c4;
					// Swaps BX's high byte with DX's low byte, then rotates DX right by one bit.
					var temp = bx;
					bx = (ushort) ((bx & 0x00FF) | ((byte) dx << 8));
					dx = (ushort) ((dx & 0xFF00) | (temp >> 8));
					flag2 = (dx & 0x1) != 0;
					dx >>= 1;
					if (flag2) dx |= 0x8000;
				}
				// Both branches XOR the ciphertext into bx, before the subtraction when decrypting
				// and after the addition when encrypting, which keeps the two directions in step.
				if (decrypt)
				{
					bx ^= data[i];
					data[i] -= (byte)(dx >> 8);
				}
				else
				{
					data[i] += (byte)(dx >> 8);
					bx ^= data[i];
				}
				// Folds the low byte of bx into the high byte of dx, the DH that shifts the next
				// byte.
				dx ^= (ushort)((byte)bx << 8);
			}
		}

		public void Encrypt(byte[] data, int index, int size, uint code)
		{
			var bx = (ushort) code;
			var dx = (ushort) (code >> 16);
			// The passes run forward, backward, then forward. Decrypt runs them in reverse order
			// from the same seeds, so the same code, index and size restore the original bytes.
			EncryptDecryptLoop1(data, index, size, bx, dx, 39339, 48655, 13462, 58680, 1, false);
			EncryptDecryptLoop1(data, index, size, bx, dx, 9031, 52501, 10174, 33709, -1, false);
			EncryptDecryptLoop1(data, index, size, bx, dx, 7457, 18168, 29503, 34743, 1, false);
		}

		public void Decrypt(byte[] data, int index, int size, uint code)
		{
			var bx = (ushort)code;
			var dx = (ushort)(code >> 16);
			EncryptDecryptLoop1(data, index, size, bx, dx, 7457, 18168, 29503, 34743, 1, true);
			EncryptDecryptLoop1(data, index, size, bx, dx, 9031, 52501, 10174, 33709, -1, true);
			EncryptDecryptLoop1(data, index, size, bx, dx, 39339, 48655, 13462, 58680, 1, true);
		}

	}
}
