/*
 * Stand-in for FTDI's D2XX driver (ftd2xx.dll, libftd2xx.so) and the USB GPIO board behind it,
 * neither of which can be had here. It exports only the calls GPIO Control makes. Two boards
 * stand at index 0 ("DLP-2232PB B") and index 1 ("GPIO_0 B"). Each NUL-terminated command
 * written to an open board queues a plain text reply for FT_Read.
 * Build: gcc -shared -fPIC -o libftd2xx.so ftd2xx.c
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

typedef unsigned int DWORD;
typedef DWORD FT_STATUS;

enum { FT_OK, FT_INVALID_HANDLE, FT_DEVICE_NOT_FOUND, FT_DEVICE_NOT_OPENED, FT_IO_ERROR };
#define FT_OPEN_BY_DESCRIPTION 2
#define FT_PURGE_RX 1
#define CHANNELS 16

/* Signal routing codes: the first three take a channel before the source. */
static const char *routes[] = { "Pc", "Pm", "Sh", "La", "Ix", "Iy", "Ux", "Uy", "Ds" };
#define ROUTES (sizeof routes / sizeof routes[0])
#define CHANNEL_ROUTES 3

typedef struct {
    const char *description;
    int open;
    char command[256];
    size_t command_length;
    char reply[65536];
    size_t reply_length;
    int digital[CHANNELS];
    int analog[CHANNELS];
    int source[ROUTES][CHANNELS]; /* the source plus one; 0 is none */
} board;

static board boards[] = { { .description = "DLP-2232PB B" }, { .description = "GPIO_0 B" } };
#define BOARDS (sizeof boards / sizeof boards[0])

static board *opened(void *handle)
{
    for (size_t i = 0; i < BOARDS; i++)
        if (handle == &boards[i] && boards[i].open)
            return &boards[i];
    return NULL;
}

static FT_STATUS open_board(board *b, void **handle)
{
    if (b->open)
        return FT_DEVICE_NOT_OPENED;
    b->open = 1;
    b->command_length = b->reply_length = 0;
    *handle = b;
    return FT_OK;
}

static void reply(board *b, const char *text)
{
    size_t n = strlen(text);
    if (n > sizeof b->reply - b->reply_length)
        n = sizeof b->reply - b->reply_length;
    memcpy(b->reply + b->reply_length, text, n);
    b->reply_length += n;
}

static void reply_number(board *b, int number)
{
    char text[16];
    snprintf(text, sizeof text, "%d", number);
    reply(b, text);
}

static int channel(int n) { return n >= 0 && n < CHANNELS; }

/* Splits a command into its two-letter code and up to two numbers; returns how many numbers
   followed the code, or -1 where the command has another form. */
static int parse(const char *command, char *code, int *numbers)
{
    char copy[sizeof ((board *)0)->command], *token, *end;
    int count = 0;
    strcpy(copy, command);
    token = strtok(copy, " ");
    if (!token || strlen(token) != 2)
        return -1;
    strcpy(code, token);
    while ((token = strtok(NULL, " "))) {
        long value = strtol(token, &end, 10);
        if (*end || count == 2)
            return -1;
        numbers[count++] = (int)value;
    }
    return count;
}

/* Routing codes store a source, with a channel first for the codes that take one. */
static int route(board *b, const char *code, const int *x, int n)
{
    for (size_t r = 0; r < ROUTES; r++) {
        if (strcmp(code, routes[r]))
            continue;
        int with_channel = r < CHANNEL_ROUTES, given = n - with_channel;
        if (given < 0 || given > 1 || (with_channel && !channel(x[0])))
            return 0;
        int *slot = &b->source[r][with_channel ? x[0] : 0];
        *slot = given ? x[n - 1] + 1 : 0;
        if (*slot)
            reply_number(b, *slot - 1);
        else
            reply(b, "none");
        return 1;
    }
    return 0;
}

static void run(board *b, const char *command)
{
    char code[3], levels[CHANNELS + 1];
    int x[2], n = parse(command, code, x);

    if (n < 0) {
        reply(b, "?");
    } else if (!strcmp(code, "V?") && n == 0) {
        reply(b, "GPIO board stand-in 1.0");
    } else if (!strcmp(code, "Es") && n == 0) {
        reply(b, "50");
    } else if (!strcmp(code, "Di") && n == 0) {
        for (int i = 0; i < CHANNELS; i++)
            levels[i] = b->digital[i] ? '1' : '0';
        levels[CHANNELS] = '\0';
        reply(b, levels);
    } else if (!strcmp(code, "Di") && n == 1 && channel(x[0])) {
        reply(b, b->digital[x[0]] ? "1" : "0"); /* each input is wired back to its output */
    } else if (!strcmp(code, "Ad") && n == 1 && channel(x[0])) {
        reply_number(b, b->analog[x[0]]);
    } else if (!strcmp(code, "Do") && n == 2 && channel(x[0])) {
        b->digital[x[0]] = x[1] != 0;
        reply_number(b, x[1]);
    } else if (!strcmp(code, "Da") && n == 2 && channel(x[0])) {
        b->analog[x[0]] = x[1];
        reply_number(b, x[1]);
    } else if (!route(b, code, x, n)) {
        reply(b, "?");
    }
}

FT_STATUS FT_Open(int index, void **handle)
{
    if (index < 0 || (size_t)index >= BOARDS)
        return FT_DEVICE_NOT_FOUND;
    return open_board(&boards[index], handle);
}

FT_STATUS FT_OpenEx(void *arg, DWORD flags, void **handle)
{
    for (size_t i = 0; i < BOARDS && flags == FT_OPEN_BY_DESCRIPTION && arg; i++)
        if (!strcmp((const char *)arg, boards[i].description))
            return open_board(&boards[i], handle);
    return FT_DEVICE_NOT_FOUND;
}

FT_STATUS FT_Close(void *handle)
{
    board *b = opened(handle);
    if (!b)
        return FT_INVALID_HANDLE;
    b->open = 0;
    return FT_OK;
}

FT_STATUS FT_ResetDevice(void *handle)
{
    return opened(handle) ? FT_OK : FT_INVALID_HANDLE;
}

FT_STATUS FT_Purge(void *handle, DWORD mask)
{
    board *b = opened(handle);
    if (!b)
        return FT_INVALID_HANDLE;
    if (mask & FT_PURGE_RX)
        b->reply_length = 0;
    return FT_OK;
}

FT_STATUS FT_Write(void *handle, void *buffer, DWORD count, DWORD *written)
{
    board *b = opened(handle);
    if (!b)
        return FT_INVALID_HANDLE;
    const char *bytes = buffer;
    for (DWORD i = 0; i < count; i++) {
        if (bytes[i] == '\0') {
            b->command[b->command_length] = '\0';
            run(b, b->command);
            b->command_length = 0;
        } else if (b->command_length < sizeof b->command - 1) {
            b->command[b->command_length++] = bytes[i];
        }
    }
    *written = count;
    return FT_OK;
}

FT_STATUS FT_Read(void *handle, void *buffer, DWORD count, DWORD *received)
{
    board *b = opened(handle);
    if (!b)
        return FT_INVALID_HANDLE;
    size_t n = count < b->reply_length ? count : b->reply_length;
    memcpy(buffer, b->reply, n);
    memmove(b->reply, b->reply + n, b->reply_length - n);
    b->reply_length -= n;
    *received = (DWORD)n;
    return FT_OK;
}

FT_STATUS FT_GetQueueStatus(void *handle, DWORD *waiting)
{
    board *b = opened(handle);
    if (!b)
        return FT_INVALID_HANDLE;
    *waiting = (DWORD)b->reply_length;
    return FT_OK;
}
