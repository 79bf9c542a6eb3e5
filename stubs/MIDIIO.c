/* Stand-in for MIDIIO.dll, which is not to be had off Windows. MIDIOut_Close is the only member
 * the program calls (when Music closes); no MIDI device is ever opened, so there is nothing to
 * close and it returns 0. The argument is VB.NET's Long, 64 bits. */
long long MIDIOut_Close(long long pMIDIOut)
{
    (void)pMIDIOut;
    return 0;
}
