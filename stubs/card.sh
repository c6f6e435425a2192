#!/usr/bin/env bash
# Stand-in for the SD card: a 64 MB tmpfs mounted at /mnt/mrcard with a /dev/ source, so that
# the drive list shows it like a card. Needs root; does nothing when it is mounted already.
set -e
mkdir -p /mnt/mrcard
mountpoint -q /mnt/mrcard || mount -t tmpfs -o size=64m /dev/mrcard /mnt/mrcard
# A card reader with no card in it: a mount with a /dev/ source that the drive list shows, hidden
# under another mount so that its path does not exist and the drive is not ready.
mkdir -p /mnt/reader
if ! mountpoint -q /mnt/reader; then
    mkdir -p /mnt/reader/slot
    mount -t tmpfs -o size=1m /dev/mrreader /mnt/reader/slot
    mount -t tmpfs -o size=1m none /mnt/reader
fi
