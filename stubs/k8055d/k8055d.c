/* Stand-in for the card's driver (k8055d.dll): the card and its Windows DLL can't be had
   here. One card at address 0, its state held in memory and wired as a loop-back test rig:
   analog outputs 1 and 2 read back as analog inputs 1 and 2, digital outputs 1..5 as digital
   inputs 1..5, and counters 1 and 2 count the rises of inputs 1 and 2. */

static int analog[3];
static int outputs;
static int counters[3];

static void write_outputs(int data)
{
    data &= 255;
    if ((data & 1) && !(outputs & 1)) counters[1]++;
    if ((data & 2) && !(outputs & 2)) counters[2]++;
    outputs = data;
}

static int valid(int channel, int last)
{
    return channel >= 1 && channel <= last;
}

int OpenDevice(int cardAddress) { return cardAddress == 0 ? 0 : -1; }

void ReadAllAnalog(int *data1, int *data2)
{
    *data1 = analog[1];
    *data2 = analog[2];
}

void OutputAnalogChannel(int channel, int data)
{
    if (valid(channel, 2)) analog[channel] = data & 255;
}

void SetAllAnalog(void) { analog[1] = analog[2] = 255; }
void ClearAllAnalog(void) { analog[1] = analog[2] = 0; }

int ReadAllDigital(void) { return outputs & 31; }
void WriteAllDigital(int data) { write_outputs(data); }

void SetDigitalChannel(int channel)
{
    if (valid(channel, 8)) write_outputs(outputs | (1 << (channel - 1)));
}

void ClearDigitalChannel(int channel)
{
    if (valid(channel, 8)) write_outputs(outputs & ~(1 << (channel - 1)));
}

void SetAllDigital(void) { write_outputs(255); }
void ClearAllDigital(void) { write_outputs(0); }

int ReadCounter(int counterNr) { return valid(counterNr, 2) ? counters[counterNr] : 0; }

void ResetCounter(int counterNr)
{
    if (valid(counterNr, 2)) counters[counterNr] = 0;
}
