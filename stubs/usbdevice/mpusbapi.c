/* Stands in for the USB board behind mpusbapi_NET.dll; its state is kept as files in the folder named by DALMELIA_DEVICE. */
#include <stdio.h>
#include <stdlib.h>
#include <errno.h>
#include <string.h>
#include <sys/stat.h>

/*
 * Files in the device folder (a missing file reads as its default):
 *   config.bin     the 5120 configuration bytes (zeros)
 *   password.txt   the password, up to 15 characters (none: 15 zero bytes, which no entry matches)
 *   system.txt     the microphone system text, up to 10 characters (spaces)
 *   firmware.txt   the firmware text, up to 16 characters ("STAND-IN 1.00")
 *   zones.txt      the zone count (8)
 *   routes.txt, bvr_faults.txt, bvr_comms.txt   live values 0-2, up to 128 numbers each (zeros)
 *   ls_faults.txt  live values 3: 16 fault bytes, ADC high, ADC low, PWM count (zeros)
 *   switches.txt   the 23 switch status bytes answered in test mode (255)
 *   testmode.txt   written here: "on lcd=N surveillance=B requests=R" or "off"
 *   unplug.txt     a block number, then optionally a command (1 read, 129 write): that command
 *                  (else a read or write) of that block finds the board pulled out (the folder
 *                  is renamed to <folder>-unplugged), so a transfer fails mid-way
 * No folder (unset or missing) means no device plugged in.
 */

#define CONFIG_SIZE 5120
#define ERROR_INVALID_HANDLE 6
#define ERROR_SEM_TIMEOUT 121

/* Kept in errno, which the runtime saves after each call as the last error. */
#define last_error errno
static int out_open, in_open;
static unsigned char reply[256];
static int reply_ready;
static int test_requests;

static const char *device(void)
{
    const char *d = getenv("DALMELIA_DEVICE");
    struct stat st;
    if (d == NULL || *d == 0 || stat(d, &st) != 0 || !S_ISDIR(st.st_mode)) return NULL;
    return d;
}

static FILE *open_file(const char *name, const char *mode)
{
    char path[4096];
    const char *d = device();
    if (d == NULL) return NULL;
    snprintf(path, sizeof path, "%s/%s", d, name);
    return fopen(path, mode);
}

/* First line of a text file into buf, padded with spaces; returns 0 (buf untouched) if missing. */
static int read_text(const char *name, unsigned char *buf, int len)
{
    FILE *f = open_file(name, "r");
    int n = 0, c;
    if (f == NULL) return 0;
    while (n < len && (c = fgetc(f)) != EOF && c != '\n' && c != '\r') buf[n++] = (unsigned char)c;
    while (n < len) buf[n++] = ' ';
    fclose(f);
    return 1;
}

/* Up to len numbers (decimal or 0x hex, split by spaces, commas or lines) into buf; returns the count. */
static int read_numbers(const char *name, unsigned char *buf, int len)
{
    FILE *f = open_file(name, "r");
    int n = 0, c;
    char word[32];
    size_t w = 0;
    if (f == NULL) return 0;
    do {
        c = fgetc(f);
        if (c == EOF || c == ' ' || c == ',' || c == '\t' || c == '\n' || c == '\r') {
            if (w > 0 && n < len) {
                word[w] = 0;
                buf[n++] = (unsigned char)strtol(word, NULL, 0);
            }
            w = 0;
        } else if (w < sizeof word - 1) {
            word[w++] = (char)c;
        }
    } while (c != EOF);
    fclose(f);
    return n;
}

static void read_config(unsigned char *config)
{
    FILE *f = open_file("config.bin", "rb");
    memset(config, 0, CONFIG_SIZE);
    if (f == NULL) return;
    if (fread(config, 1, CONFIG_SIZE, f) == 0) memset(config, 0, CONFIG_SIZE);
    fclose(f);
}

static int write_file(const char *name, const void *data, size_t len)
{
    FILE *f = open_file(name, "wb");
    size_t done;
    if (f == NULL) return 0;
    done = fwrite(data, 1, len, f);
    return fclose(f) == 0 && done == len;
}

/* Answers one command packet into reply; returns 0 for a command the board does not know. */
static int answer(const unsigned char *cmd, int len)
{
    unsigned char config[CONFIG_SIZE];
    unsigned char zones = 8;
    char text[80];
    int block = cmd[2], n;

    if (len < 70) return 0;
    memset(reply, 0, sizeof reply);
    reply[0] = cmd[0];
    switch (cmd[0]) {
    case 0x01: /* read a 64-byte block */
        if (block >= CONFIG_SIZE / 64) return 0;
        read_config(config);
        reply[1] = 64;
        reply[2] = (unsigned char)block;
        memcpy(reply + 6, config + block * 64, 64);
        return 1;
    case 0x81: /* write a 64-byte block */
        if (block >= CONFIG_SIZE / 64) return 0;
        read_config(config);
        memcpy(config + block * 64, cmd + 6, 64);
        if (!write_file("config.bin", config, CONFIG_SIZE)) reply[0] = 0;
        return 1;
    case 0x02: /* password and system text */
        read_text("password.txt", reply + 6, 15);
        memset(reply + 21, ' ', 10);
        read_text("system.txt", reply + 21, 10);
        return 1;
    case 0x82: /* new password */
        for (n = 15; n > 0 && cmd[5 + n] == ' '; n--) ;
        memcpy(text, cmd + 6, n);
        text[n] = '\n';
        if (!write_file("password.txt", text, n + 1)) reply[0] = 0;
        return 1;
    case 0x04: /* firmware text and zone count */
        memcpy(reply + 6, "STAND-IN 1.00   ", 16);
        read_text("firmware.txt", reply + 6, 16);
        read_numbers("zones.txt", &zones, 1);
        reply[22] = zones;
        return 1;
    case 0x08: /* live values */
        if (cmd[1] == 0) read_numbers("routes.txt", reply + 6, 128);
        else if (cmd[1] == 1) read_numbers("bvr_faults.txt", reply + 6, 128);
        else if (cmd[1] == 2) read_numbers("bvr_comms.txt", reply + 6, 128);
        else read_numbers("ls_faults.txt", reply + 6, 19);
        return 1;
    case 0x10: /* test mode: LCD number and surveillance bit in, switch status out */
        test_requests++;
        n = snprintf(text, sizeof text, "on lcd=%d surveillance=%d requests=%d\n", cmd[6], cmd[7] & 1, test_requests);
        write_file("testmode.txt", text, n);
        memset(reply + 6, 255, 23);
        read_numbers("switches.txt", reply + 6, 23);
        return 1;
    case 0x20: /* leave test mode */
        test_requests = 0;
        write_file("testmode.txt", "off\n", 4);
        return 1;
    }
    return 0;
}

/* The board is pulled out as the command for the block named in unplug.txt arrives. */
static void unplug(const unsigned char *cmd)
{
    unsigned char at[2];
    char to[4096];
    int n = read_numbers("unplug.txt", at, 2);
    if ((cmd[0] == 0x01 || cmd[0] == 0x81) && n > 0 && at[0] == cmd[2] && (n == 1 || at[1] == cmd[0])) {
        snprintf(to, sizeof to, "%s-unplugged", device());
        rename(device(), to);
    }
}

int _MPUSBGetDeviceCount(const char *vid_pid)
{
    (void)vid_pid;
    return device() != NULL;
}

int _MPUSBOpen(int instance, const char *vid_pid, const char *ep, int dir, int reserved)
{
    (void)instance; (void)vid_pid; (void)ep; (void)reserved;
    if (device() == NULL) {
        last_error = ERROR_INVALID_HANDLE;
        return -1;
    }
    if (dir == 0) { out_open = 1; return 1; }
    in_open = 1;
    return 2;
}

int _MPUSBClose(int handle)
{
    if (handle == 1 && out_open) { out_open = 0; return 1; }
    if (handle == 2 && in_open) { in_open = 0; return 1; }
    last_error = ERROR_INVALID_HANDLE;
    return 0;
}

int _MPUSBWrite(int handle, const unsigned char *data, int len, int *written, int ms)
{
    (void)ms;
    *written = 0;
    reply_ready = 0;
    if (len >= 3) unplug(data);
    if (handle != 1 || !out_open || device() == NULL) {
        last_error = ERROR_INVALID_HANDLE;
        return 0;
    }
    reply_ready = answer(data, len);
    *written = len;
    return 1;
}

int _MPUSBRead(int handle, unsigned char *data, int len, int *got, int ms)
{
    (void)ms;
    *got = 0;
    if (handle != 2 || !in_open || device() == NULL) {
        last_error = ERROR_INVALID_HANDLE;
        return 0;
    }
    if (!reply_ready) {
        last_error = ERROR_SEM_TIMEOUT;
        return 0;
    }
    reply_ready = 0;
    if (len > (int)sizeof reply) len = sizeof reply;
    memcpy(data, reply, len);
    *got = len;
    return 1;
}
