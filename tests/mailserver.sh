#!/usr/bin/env bash
# Local mail server for the e-mail jobs: postfix (SMTP, STARTTLS on 25) and dovecot (POP3 on 110) on
# 127.0.0.1, mailboxes on local domains only. Nothing leaves this machine: every other domain bounces.
# Program settings (System Setup): SMTP address localhost, user/e-mail blast@blast.test, password blastpass.
# Idempotent: run it as often as you like (root, no systemd needed).
set -eu
export DEBIAN_FRONTEND=noninteractive
pkgs="postfix dovecot-pop3d openssl ca-certificates ca-certificates-mono iputils-ping"
need=""; for p in $pkgs; do dpkg -s "$p" >/dev/null 2>&1 || need="$need $p"; done
if [ -n "$need" ]; then
  echo "postfix postfix/main_mailer_type select No configuration" | debconf-set-selections
  apt-get install -y -qq $need >/dev/null 2>&1 || { apt-get update -qq && apt-get install -y -qq $need >/dev/null; }
fi

# Mailboxes: address password. The last two are the addresses Contact Us and Report Error use,
# with the host names and passwords written in the code; they are delivered here, not sent out.
users="blast@blast.test blastpass
friend@blast.test friendpass
inbox@support.example <smtp-password>
errormailbox@errorreports.example YOUR_MAIL_PASSWORD"
domains="blast.test support.example errorreports.example"
hosts="localhost mail.blast.test mail.support.example mail.errorreports.example"

# The code's mail hosts resolve to this machine.
for h in $hosts; do grep -qE "^127\.0\.0\.1[[:space:]].*[[:space:]]$h([[:space:]]|$)" /etc/hosts || echo "127.0.0.1 $h" >> /etc/hosts; done

# Self-signed certificate for all host names, trusted by the system and by Mono.
c=/etc/ssl/blastmail
if [ ! -f $c/cert.pem ]; then
  mkdir -p $c
  san=$(for h in $hosts; do printf 'DNS:%s,' "$h"; done)IP:127.0.0.1
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj "/CN=localhost" -addext "subjectAltName=$san" \
    -keyout $c/key.pem -out $c/cert.pem 2>/dev/null
  chmod 600 $c/key.pem
fi
if ! cmp -s $c/cert.pem /usr/local/share/ca-certificates/blastmail.crt; then
  cp $c/cert.pem /usr/local/share/ca-certificates/blastmail.crt
  update-ca-certificates >/dev/null 2>&1
  cert-sync --quiet /etc/ssl/certs/ca-certificates.crt >/dev/null 2>&1 || true
fi

# Maildirs under /var/mail/vhosts/<domain>/<user>/, owned by vmail.
id vmail >/dev/null 2>&1 || useradd -r -u 5000 -U -d /var/mail/vhosts -s /usr/sbin/nologin vmail 2>/dev/null
mkdir -p /var/mail/vhosts && chown vmail:vmail /var/mail/vhosts
: > /etc/postfix/vmailbox; : > /etc/dovecot/users
echo "$users" | while read -r a p; do
  echo "$a ${a#*@}/${a%@*}/" >> /etc/postfix/vmailbox
  echo "$a:{PLAIN}$p" >> /etc/dovecot/users
done
chown root:dovecot /etc/dovecot/users; chmod 640 /etc/dovecot/users

[ -f /etc/postfix/main.cf ] || cp /usr/share/postfix/main.cf.debian /etc/postfix/main.cf
postconf -e compatibility_level=3.6 myhostname=mail.blast.test mydestination= relayhost= \
  inet_interfaces=loopback-only inet_protocols=ipv4 mynetworks=127.0.0.0/8 \
  "virtual_mailbox_domains=$domains" virtual_mailbox_base=/var/mail/vhosts \
  virtual_mailbox_maps=texthash:/etc/postfix/vmailbox virtual_uid_maps=static:5000 virtual_gid_maps=static:5000 \
  "default_transport=error:mail leaves no further than this machine" \
  "relay_transport=error:mail leaves no further than this machine" \
  smtpd_tls_cert_file=$c/cert.pem smtpd_tls_key_file=$c/key.pem smtpd_tls_security_level=may \
  smtpd_sasl_type=dovecot smtpd_sasl_path=private/auth smtpd_sasl_auth_enable=yes smtpd_tls_auth_only=yes \
  "smtpd_relay_restrictions=permit_mynetworks permit_sasl_authenticated reject_unauth_destination" \
  maillog_file=/var/log/postfix.log
postconf -F '*/*/chroot = n'
newaliases 2>/dev/null || true

cat > /etc/dovecot/dovecot.conf <<EOF
protocols = pop3
listen = 127.0.0.1
ssl = yes
ssl_cert = <$c/cert.pem
ssl_key = <$c/key.pem
ssl_dh = </usr/share/dovecot/dh.pem
disable_plaintext_auth = no
auth_mechanisms = plain login
mail_location = maildir:/var/mail/vhosts/%d/%n
passdb {
  driver = passwd-file
  args = username_format=%u /etc/dovecot/users
}
userdb {
  driver = static
  args = uid=vmail gid=vmail home=/var/mail/vhosts/%d/%n
}
service auth {
  unix_listener /var/spool/postfix/private/auth {
    mode = 0660
    user = postfix
    group = postfix
  }
}
pop3_uidl_format = %08Xu%08Xv
log_path = /var/log/dovecot.log
EOF

if doveadm service status >/dev/null 2>&1; then doveadm reload; else dovecot; fi
if postfix status >/dev/null 2>&1; then postfix reload >/dev/null 2>&1; else postfix start >/dev/null 2>&1; fi
for i in $(seq 20); do
  (exec 3<>/dev/tcp/127.0.0.1/25) 2>/dev/null && (exec 3<>/dev/tcp/127.0.0.1/110) 2>/dev/null && exit 0
  sleep 0.5
done
echo "mail server did not start" >&2; exit 1
