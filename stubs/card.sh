#!/usr/bin/env bash
# Stand-in for the SD card: a 64 MB tmpfs mounted at /mnt/mrcard with a /dev/ source, so that
# the drive list shows it like a card. Needs root; does nothing when it is mounted already.
set -e
mkdir -p /mnt/mrcard
mountpoint -q /mnt/mrcard || mount -t tmpfs -o size=64m /dev/mrcard /mnt/mrcard
