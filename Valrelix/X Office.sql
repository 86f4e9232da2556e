CREATE TABLE [Таблица1] (
    [ИД] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Фирма] TEXT,
    [Фамилно име] TEXT,
    [Собствено име] TEXT,
    [Имейл адрес] TEXT,
    [Длъжност] TEXT,
    [Служебен телефон] TEXT,
    [Мобилен телефон] TEXT,
    [Номер на факс] TEXT,
    [Адрес] TEXT,
    [Бележки] TEXT,
    [Прикачени файлове] TEXT
);
