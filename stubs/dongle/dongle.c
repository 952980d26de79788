/*
 * Stand-in for the USB HID dongle (vendor 0x05C6, product 0x908D) that SPMIDongle drives, and for
 * the charger chip(s) behind it on its I2C and SPMI buses. Mono maps hid.dll, setupapi.dll and
 * kernel32.dll to this library (SPMIDongle.dll.config), so SPMIDongle's own code runs unchanged
 * from FindTheHid to every read and write. It exports only the functions SPMIDongle declares.
 *
 * The dongle is plugged in only while the environment variable SPMIDONGLE_REGISTER_FILE names an
 * existing file (read at each SetupDiGetClassDevs). That plain text file holds the bus:
 *
 *   # comment                       '#' starts a comment, numbers are hex ("0x" optional)
 *   i2c  <slave>                    an I2C slave that ACKs; <slave> as SPMIDongle sends it, the
 *                                   8-bit write address (7-bit address << 1), e.g. 10 for 7-bit 08
 *   i2c  <slave> <reg> <v> [<v>..]  the same, with registers from <reg> (0..FFFF) set to <v>...
 *   spmi <sid> <addr> <v> [<v>..]   SPMI slave id 0..F, registers from 16-bit <addr> set to <v>...
 *   adc  <slave> <channel> <code>   a conversion result of I2C <slave>: whenever channel <channel>
 *                                   (0..FF) is written to register 3148, registers 3160 (low byte)
 *                                   and 3161 (high byte) take the 16-bit <code>
 *
 * Registers not set read 0; writes store, reads return what is stored. Slaves not listed NACK.
 * The memory lasts for the process (across reconnects) and is loaded afresh only when the
 * variable names another file.
 *
 * CreateFile on the device path hands back a handle that Mono opened itself (Mono's FileStream
 * accepts no other); for read/write access one end of a SOCK_SEQPACKET socket pair is put on that
 * descriptor and a device thread answers each 65-byte command on the other end with one 65-byte
 * report: the command echoed, with the results at the places the sending routine reads them.
 *
 * Build: make -C stubs/dongle
 */
#include <errno.h>
#include <pthread.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/socket.h>
#include <sys/stat.h>
#include <unistd.h>

#define EXPORT __attribute__((visibility("default")))
#define ENV_NAME "SPMIDONGLE_REGISTER_FILE"
#define DEVICE_PATH "\\\\?\\hid#vid_05c6&pid_908d#spmidongle-stand-in#{4d1e55b2-f16f-11cf-88cb-001111000030}"
#define PACKET 65
#define FW_MAJOR 1
#define FW_MINOR 0
#define FW_BUILD 1

typedef struct { uint32_t d1; uint16_t d2, d3; uint8_t d4[8]; } GUID;
static const GUID hid_guid = { 0x4D1E55B2, 0xF16F, 0x11CF, { 0x88, 0xCB, 0x00, 0x11, 0x11, 0x00, 0x00, 0x30 } };

/* ---------- the bus behind the dongle ---------- */

static pthread_mutex_t lock = PTHREAD_MUTEX_INITIALIZER;
static char loaded_file[4096];
static uint8_t i2c_ack[128];
static uint8_t *i2c_mem[128];   /* by 7-bit address, 64K registers each */
static uint8_t *spmi_mem[16];   /* by slave id, 64K registers each */
static uint32_t adc_code[128][256];   /* by 7-bit address and channel: 0x10000 | code, 0 unset */

static uint8_t *regs(uint8_t **slot)
{
    if (!*slot)
        *slot = calloc(65536, 1);
    return *slot;
}

/* Empties the bus and loads it from the file; called with the lock held. */
static void load_file(const char *path)
{
    char line[1024];
    int n = 0;
    FILE *f = fopen(path, "r");

    for (int i = 0; i < 128; i++) {
        free(i2c_mem[i]);
        i2c_mem[i] = NULL;
        i2c_ack[i] = 0;
        memset(adc_code[i], 0, sizeof adc_code[i]);
    }
    for (int i = 0; i < 16; i++) {
        free(spmi_mem[i]);
        spmi_mem[i] = NULL;
    }
    snprintf(loaded_file, sizeof loaded_file, "%s", path);
    if (!f)
        return;
    while (fgets(line, sizeof line, f)) {
        char *tok[64], *end;
        unsigned long v[64] = { 0 };
        int k = 0, ok = 1;

        n++;
        line[strcspn(line, "#\r\n")] = 0;
        for (char *t = strtok(line, " \t"); t && k < 64; t = strtok(NULL, " \t"))
            tok[k++] = t;
        if (k == 0)
            continue;
        for (int i = 1; i < k; i++) {
            v[i] = strtoul(tok[i], &end, 16);
            ok &= *end == 0;
        }
        if (ok && !strcmp(tok[0], "i2c") && (k == 2 || k >= 4) && v[1] <= 0xFF && v[2] <= 0xFFFF) {
            i2c_ack[v[1] >> 1] = 1;
            for (int i = 3; i < k; i++)
                regs(&i2c_mem[v[1] >> 1])[(v[2] + i - 3) & 0xFFFF] = (uint8_t)v[i];
        } else if (ok && !strcmp(tok[0], "adc") && k == 4 && v[1] <= 0xFF && v[2] <= 0xFF && v[3] <= 0xFFFF) {
            adc_code[v[1] >> 1][v[2]] = 0x10000 | (uint32_t)v[3];
        } else if (ok && !strcmp(tok[0], "spmi") && k >= 4 && v[1] <= 0xF && v[2] <= 0xFFFF) {
            for (int i = 3; i < k; i++)
                regs(&spmi_mem[v[1]])[(v[2] + i - 3) & 0xFFFF] = (uint8_t)v[i];
        } else {
            fprintf(stderr, "%s:%d: line not understood\n", path, n);
        }
    }
    fclose(f);
}

/* True while the variable names an existing file (the dongle is plugged in); lock held. */
static int plugged_in(void)
{
    const char *path = getenv(ENV_NAME);
    struct stat st;

    if (!path || stat(path, &st) != 0 || !S_ISREG(st.st_mode))
        return 0;
    if (strcmp(path, loaded_file) != 0)
        load_file(path);
    return 1;
}

/* Register of an I2C slave; page accesses step through the low address byte only. */
static uint8_t *i2c_reg(int slave, int addr, int i)
{
    return &regs(&i2c_mem[slave >> 1])[(addr & 0xFF00) | ((addr + i) & 0xFF)];
}

/* Writes one byte of an I2C slave; a channel selected at 3148 puts its conversion result at 3160. */
static void i2c_write(int slave, int addr, int i, uint8_t value)
{
    uint8_t *reg = i2c_reg(slave, addr, i);
    uint32_t code = adc_code[slave >> 1][value];

    *reg = value;
    if (reg == i2c_reg(slave, 0x3148, 0) && code) {
        *i2c_reg(slave, 0x3160, 0) = code & 0xFF;
        *i2c_reg(slave, 0x3161, 0) = (code >> 8) & 0xFF;
    }
}

/*
 * Handles one command; fills rep and returns 1 when the dongle answers. I2C codes: hardware
 * 0x90..0x9F, software the same minus 0x20; byte 2 is the slave, then 1 (8-bit) or 2 (16-bit)
 * register address bytes, then count and/or data. Reads put data after the echoed header, then
 * the error byte (0 = ACK); page commands put the count done where the count was.
 */
static int dev_command(const uint8_t *cmd, uint8_t *rep)
{
    int code = cmd[1], slave = cmd[2], ack, wide, addr, count, i;

    memcpy(rep, cmd, PACKET);
    if (code == 0x23)                     /* TOGGLEPIN2: sent without read-back */
        return 0;
    if (code == 0x90 || code == 0x70 || code == 0xA0) {   /* INIT of each bus: taken */
        rep[2] = 0;
        return 1;
    }
    if (code == 0x60) {                   /* VERSION_NUMBER */
        rep[2] = 0;
        rep[3] = FW_MAJOR;
        rep[4] = FW_MINOR;
        rep[5] = FW_BUILD;
        return 1;
    }
    if (code == 0x10) {                   /* SPMI bus park */
        rep[5] = 0;
        return 1;
    }
    if (code == 0xA1 || code == 0xA8) {   /* SPMI extended register read / write */
        uint8_t *mem = regs(&spmi_mem[slave & 0xF]);
        addr = cmd[3] << 8 | cmd[4];
        count = (cmd[5] & 7) + 1;
        for (i = 0; i < count; i++) {
            if (code == 0xA1)
                rep[5 + i] = mem[(addr + i) & 0xFFFF];
            else
                mem[(addr + i) & 0xFFFF] = cmd[6 + i];
        }
        return 1;
    }
    if (code >= 0x70 && code <= 0x7F)
        code += 0x20;
    if (code < 0x91 || code > 0x9F)       /* pulses, pin toggles and the rest: done */
        return 1;

    ack = i2c_ack[slave >> 1];
    if (code == 0x9F) {                   /* CHECK_FOR_ACK */
        rep[3] = !ack;
        return 1;
    }
    wide = code == 0x93 || code == 0x94 || code == 0x9A || code == 0x9B;
    addr = wide ? cmd[3] << 8 | cmd[4] : cmd[3];
    i = wide ? 5 : 4;                     /* first byte after the register address */
    switch (code) {
    case 0x91: case 0x93:                 /* read one byte: value, error */
        rep[i] = ack ? *i2c_reg(slave, addr, 0) : 0xFF;
        rep[i + 1] = !ack;
        break;
    case 0x98: case 0x9A:                 /* write one byte: data echoed, error */
        if (ack)
            i2c_write(slave, addr, 0, cmd[i]);
        rep[i + 1] = !ack;
        break;
    case 0x92: case 0x94:                 /* read page: count read, data */
        count = cmd[i] > 16 ? 16 : cmd[i];
        rep[i] = ack ? count : 0;
        for (int j = 0; ack && j < count; j++)
            rep[i + 1 + j] = *i2c_reg(slave, addr, j);
        break;
    case 0x99: case 0x9B:                 /* write page: count written, error */
        count = cmd[i] > 16 ? 16 : cmd[i];
        for (int j = 0; ack && j < count; j++)
            i2c_write(slave, addr, j, cmd[i + 1 + j]);
        rep[i] = ack ? count : 0;
        rep[i + 1] = !ack;
        break;
    }
    return 1;
}

static void *device_thread(void *arg)
{
    int s = (int)(intptr_t)arg;
    uint8_t cmd[PACKET], rep[PACKET];
    ssize_t n;

    while ((n = recv(s, cmd, PACKET, 0)) > 0) {
        int answer;
        if (n < PACKET)
            memset(cmd + n, 0xFF, PACKET - n);
        pthread_mutex_lock(&lock);
        answer = dev_command(cmd, rep);
        pthread_mutex_unlock(&lock);
        if (answer)
            send(s, rep, PACKET, MSG_NOSIGNAL);
    }
    close(s);
    return NULL;
}

/* ---------- handles Mono accepts ---------- */

typedef struct _Mono Mono;   /* opaque Mono embedding API types */
extern Mono *mono_get_corlib(void);
extern Mono *mono_class_from_name(Mono *image, const char *ns, const char *name);
extern Mono *mono_class_get_methods(Mono *klass, void **iter);
extern const char *mono_method_get_name(Mono *method);
extern Mono *mono_method_signature(Mono *method);
extern uint32_t mono_signature_get_param_count(Mono *sig);
extern Mono *mono_signature_get_params(Mono *sig, void **iter);
extern int mono_type_get_type(Mono *type);
extern Mono *mono_domain_get(void);
extern Mono *mono_string_new(Mono *domain, const char *text);
extern Mono *mono_runtime_invoke(Mono *method, void *obj, void **params, Mono **exc);
extern void *mono_object_unbox(Mono *obj);
#define MONO_TYPE_STRING 0x0e

/* Opens /dev/null through System.IO.MonoIO.Open(string, mode, access, share, options, out error),
 * so that Mono's own handle table knows the descriptor; returns it, or -1. */
static intptr_t mono_open_dev_null(void)
{
    static Mono *open;
    int mode = 3, access = 3, share = 3, options = 0, error = 0;   /* Open, ReadWrite, ReadWrite */
    void *args[6], *iter = NULL;
    Mono *m, *exc = NULL, *ret, *monoio = mono_class_from_name(mono_get_corlib(), "System.IO", "MonoIO");

    while (!open && (m = mono_class_get_methods(monoio, &iter))) {
        void *piter = NULL;
        Mono *sig = mono_method_signature(m);
        if (!strcmp(mono_method_get_name(m), "Open") && mono_signature_get_param_count(sig) == 6 &&
            mono_type_get_type(mono_signature_get_params(sig, &piter)) == MONO_TYPE_STRING)
            open = m;
    }
    if (!open)
        return -1;
    args[0] = mono_string_new(mono_domain_get(), "/dev/null");
    args[1] = &mode;
    args[2] = &access;
    args[3] = &share;
    args[4] = &options;
    args[5] = &error;
    ret = mono_runtime_invoke(open, NULL, args, &exc);
    if (exc || error || !ret)
        return -1;
    return *(intptr_t *)mono_object_unbox(ret);
}

static intptr_t handles[16];   /* handles CreateFile gave out for the device */
static int next_handle;

/* ---------- the exports (hid.dll, setupapi.dll, kernel32.dll) ---------- */

typedef struct { GUID guid; int count; } DeviceInfoSet;
typedef struct { uint32_t cbSize; GUID InterfaceClassGuid; uint32_t Flags; uintptr_t Reserved; } SP_DEVICE_INTERFACE_DATA;
typedef struct { int32_t Size; uint16_t VendorID, ProductID, VersionNumber; } HIDD_ATTRIBUTES;

EXPORT void HidD_GetHidGuid(GUID *guid)
{
    *guid = hid_guid;
}

EXPORT int HidD_GetAttributes(intptr_t handle, HIDD_ATTRIBUTES *attributes)
{
    int ours = 0;

    pthread_mutex_lock(&lock);
    for (int i = 0; i < 16; i++)
        ours |= handle != -1 && handles[i] == handle;
    pthread_mutex_unlock(&lock);
    if (!ours)
        return 0;
    attributes->VendorID = 0x05C6;
    attributes->ProductID = 0x908D;
    attributes->VersionNumber = FW_MAJOR << 8 | FW_MINOR;
    return 1;
}

EXPORT void *SetupDiGetClassDevs(const GUID *guid, void *enumerator, void *parent, int flags)
{
    DeviceInfoSet *set = calloc(1, sizeof *set);

    set->guid = *guid;
    pthread_mutex_lock(&lock);
    set->count = !memcmp(guid, &hid_guid, sizeof *guid) && (flags & 0x10) && plugged_in();
    pthread_mutex_unlock(&lock);
    return set;
}

EXPORT int SetupDiEnumDeviceInterfaces(DeviceInfoSet *set, void *info, const GUID *guid, int index, SP_DEVICE_INTERFACE_DATA *data)
{
    if (index < 0 || index >= set->count || memcmp(guid, &set->guid, sizeof *guid)) {
        errno = 259;   /* ERROR_NO_MORE_ITEMS */
        return 0;
    }
    data->InterfaceClassGuid = *guid;
    data->Flags = 1;   /* SPINT_ACTIVE */
    data->Reserved = (uintptr_t)index;
    return 1;
}

EXPORT int SetupDiGetDeviceInterfaceDetail(DeviceInfoSet *set, SP_DEVICE_INTERFACE_DATA *data, char *detail, int size, int *required, void *info)
{
    int need = 4 + (int)sizeof DEVICE_PATH;   /* DWORD cbSize, then the path */

    if (required)
        *required = need;
    if (!detail || size < need) {
        errno = 122;   /* ERROR_INSUFFICIENT_BUFFER */
        return 0;
    }
    memcpy(detail + 4, DEVICE_PATH, sizeof DEVICE_PATH);
    return 1;
}

EXPORT int SetupDiDestroyDeviceInfoList(DeviceInfoSet *set)
{
    free(set);
    return 1;
}

EXPORT intptr_t CreateFile(const char *name, uint32_t access, int share, void *security, int disposition, int flags, int template_file)
{
    intptr_t handle;
    int present, sv[2];
    pthread_t thread;
    struct stat st, null_st;

    pthread_mutex_lock(&lock);
    present = name && !strcmp(name, DEVICE_PATH) && plugged_in();
    pthread_mutex_unlock(&lock);
    if (!present) {
        errno = ENOENT;
        return -1;
    }
    handle = mono_open_dev_null();
    if (handle == -1 || fstat((int)handle, &st) || stat("/dev/null", &null_st) || st.st_rdev != null_st.st_rdev)
        return -1;
    if (access & 0xC0000000u) {           /* GENERIC_READ / GENERIC_WRITE: connect the device */
        if (socketpair(AF_UNIX, SOCK_SEQPACKET | SOCK_CLOEXEC, 0, sv))
            return -1;
        dup2(sv[0], (int)handle);
        close(sv[0]);
        if (pthread_create(&thread, NULL, device_thread, (void *)(intptr_t)sv[1])) {
            close(sv[1]);
            return -1;
        }
        pthread_detach(thread);
    }
    pthread_mutex_lock(&lock);
    handles[next_handle++ % 16] = handle;
    pthread_mutex_unlock(&lock);
    return handle;
}
