using System;
using System.Collections;

namespace DBTree
{
	/// <summary>
	/// Класс переменных наклонного события
	/// </summary>
	public class Relay_Class
	{
		/// <summary>
		/// IDtoWeb
		/// </summary>
		internal long iW = -1;
		/// <summary>
		/// IDtoReg
		/// </summary>
		internal long iR = -1;
		/// <summary>
		/// IDtoRef
		/// </summary>
		internal long iS = -1;
		/// <summary>
		/// IndexDB
		/// </summary>
		internal long iD = -1;

		/// <summary>
		/// Имя события.
		/// </summary>
		public string Name = "";

		/// <summary>
		/// Родительское устройство.
		/// </summary>
		public Device_Variables ParentDevice;

		/// <summary>
		/// Same parallel buffer layout as in Pen_Class; null until assigned.
		/// </summary>
		internal string[] arD;
		internal long[] ar_iW;
		internal System.DateTime[] arDT1, arDT2;

		/// <summary>
		/// Конструктор
		/// </summary>
		/// <param name="ParentDevice">Родительское устройство.</param>
		/// <param name="name">Имя события.</param>
		public Relay_Class(Device_Variables ParentDevice, string name)
		{
			// ParentDevice is stored as given and may be null; nothing here registers the relay
			// with the device, AddRelay does that.
			Name = name;
			this.ParentDevice = ParentDevice;
		}
	}
		
	/// <summary>
	/// Класс переменных уставки
	/// </summary>
	public class Ust_Class
	{
		/// <summary>
		/// IDtoWeb
		/// </summary>
		internal long iW = -1;
		/// <summary>
		/// IDtoReg
		/// </summary>
		internal long iR = -1;
		/// <summary>
		/// IDtoRef
		/// </summary>
		internal long iS = -1;
		/// <summary>
		/// IndexDB
		/// </summary>
		internal long iD = -1;

		/// <summary>
		/// Имя уставки.
		/// </summary>
		public string Name = "";

		/// <summary>
		/// Уставка.
		/// </summary>
		public double Value = 80;

		/// <summary>
		/// Значение гистерезиса.
		/// </summary>
		public double Gister = 5;

		/// <summary>
		/// Тип:
		/// <para>0 - нет</para>
		/// <para>8 - Больше;</para>
		/// <para>9 - Больше и равно;</para>
		/// <para>10 - Равно;</para>
		/// <para>11 - Меньше;</para>
		/// <para>12 - Меньше и равно;</para>
		/// <para>250 - Тревога;</para>
		/// </summary>
		public byte Type = 0;

		/// <summary>
		/// Приоритет устава:
		/// <para>0 - Опасность;</para>
		/// <para>1 - Предупреждение;</para>
		/// <para>2 - Неисправность;</para>
		/// <para>3 - Информация;</para>
		/// </summary>
		public byte Major = 0;

		/// <summary>
		/// Тайм-аут устав в миллисекундах.
		/// </summary>
		public int TimeOut = 0;

		/// <summary>
		/// Родительское перо.
		/// </summary>
		public Pen_Class ParentPen;

		/// <summary>
		/// Null until assigned; each setpoint keeps its own index array separate from the pen's.
		/// </summary>
		internal long[] ar_iW;

		/// <summary>
		/// Конструктор.
		/// </summary>
		/// <param name="ParentPen">Родительское перо.</param>
		/// <param name="name">Имя уставки.</param>
		public Ust_Class(Pen_Class ParentPen, string name)
		{
			// Not added to ParentPen.Ust here; use AddUst so the back-reference and list
			// membership agree.
			this.ParentPen = ParentPen;
			Name = name;
		}
	}

	/// <summary>
	/// Класс переменных тенденции
	/// </summary>
	public class Trend_Class
	{
		/// <summary>
		/// IDtoWeb
		/// </summary>
		internal long iW = -1;
		/// <summary>
		/// IDtoReg
		/// </summary>
		internal long iR = -1;
		/// <summary>
		/// IDtoRef
		/// </summary>
		internal long iS = -1;
		/// <summary>
		/// IndexDB
		/// </summary>
		internal long iD = -1;

		/// <summary>
		/// Имя тенденции.
		/// </summary>
		public string Name = "";

		/// <summary>
		/// Уставка срабатывания.
		/// </summary>
		public double Value = 10;

		/// <summary>
		/// Тип тенденции.
		/// </summary>
		public byte Type = 0;

		/// <summary>
		/// Время тенденции в секундах.
		/// </summary>
		public int TimeTrend = 30;

		/// <summary>
		/// Родительское перо.
		/// </summary>
		public Pen_Class ParentPen;

		/// <summary>
		/// Null until assigned, as for setpoints.
		/// </summary>
		internal long[] ar_iW;

		/// <summary>
		/// Конструктор.
		/// </summary>
		/// <param name="ParentPen">Родительское перо.</param>
		/// <param name="name">Имя тенденции</param>
		public Trend_Class(Pen_Class ParentPen, string name)
		{
			// Not added to ParentPen.Trend here; use AddTrend to keep both links consistent.
			this.ParentPen = ParentPen;
			Name = name;
		}
	}

	/// <summary>
	/// Класс переменных пера
	/// </summary>
	public class Pen_Class
	{
		/// <summary>
		/// IDtoWeb
		/// </summary>
		internal long iW = -1;
		/// <summary>
		/// IDtoReg
		/// </summary>
		internal long iR = -1;
		/// <summary>
		/// IDtoRef
		/// </summary>
		internal long iS = -1;
		/// <summary>
		/// IndexDB
		/// </summary>
		internal long iD = -1;
		/// <summary>
		/// IndexDBStop
		/// </summary>
		internal long iDS = -1;

		/// <summary>
		/// Имя пера.
		/// </summary>
		public string Name = "";

		/// <summary>
		/// Родительское устройство.
		/// </summary>
		public Device_Variables ParentDevice;

		/// <summary>
		/// Единица измерения.
		/// </summary>
		public string StrRazm = "°C";

		/// <summary>
		/// Parallel per-item buffers for logged data: arD, ar_iW, arDT1 and arDT2 are left null
		/// until filled elsewhere, so readers must null-check.
		/// </summary>
		internal string[] arD;
		internal long[] ar_iW;
		/// <summary>
		/// arDT1/arDT2 hold start and end times that pair with entries of arD by index.
		/// </summary>
		internal System.DateTime[] arDT1, arDT2;

		/// <summary>
		/// Максимально возможное количество уставок.
		/// </summary>
		[NonSerialized]
		public int MaxUstCount = 10;

		/// <summary>
		/// Массив уставок, своего класса.
		/// </summary>
		public ArrayList Ust = new ArrayList();

		/// <summary>
		/// Методы, добавляет угставку.
		/// </summary>
		/// <param name="Name">Имя уставки.</param>
		/// <returns>Класс переменных уставки.</returns>
		public Ust_Class AddUst(string Name)
		{
			int ind;

			lock (Ust.SyncRoot)
			{
				// Nothing here checks MaxUstCount; the limit is only advisory unless callers
				// enforce it.
				ind = Ust.Add(new Ust_Class(this, Name)); 
				// TrimToSize after every add makes each insertion reallocate the backing array, so
				// adding n setpoints costs O(n²) copying; kept for minimal memory per pen.
				Ust.TrimToSize();
				// Returning inside the lock guarantees the element at ind is the one just added.
				return ((Ust_Class)Ust[ind]);
			}
		}

		/// <summary>
		/// Максимально возможное количество тенденций.
		/// </summary>
		[NonSerialized]
		public int MaxTrendCount = 10;

		/// <summary>
		/// Массив тенденций, своего класса.
		/// </summary>
		public ArrayList Trend = new ArrayList();

		/// <summary>
		/// Методы, добавляет тенденцию.
		/// </summary>
		/// <param name="Name">Имя тенденции.</param>
		/// <returns>Класс переменных тенденции.</returns>
		public Trend_Class AddTrend(string Name)
		{
			int ind;

			lock (Trend.SyncRoot)
			{
				// MaxTrendCount is not checked here either; the list grows without bound.
				ind = Trend.Add(new Trend_Class(this, Name)); 
				Trend.TrimToSize();
				return ((Trend_Class)Trend[ind]);
			}
		}

		/// <summary>
		/// Время первого сигнала.
		/// </summary>
		public System.DateTime StartTime = DateTime.MinValue;

		/// <summary>
		/// Время второго сигнала.
		/// </summary>
		public System.DateTime EndTime = DateTime.MinValue;

		/// <summary>
		/// Количество точек.
		/// </summary>
		public long PointCount = 0;

		/// <summary>
		/// Конструктор.
		/// </summary>
		/// <param name="ParentDevice">Входное устройство.</param>
		/// <param name="name">Имя пера.</param>
		public Pen_Class(Device_Variables ParentDevice, string name)
		{
			// Not added to ParentDevice.Pen here; AddPen does that.
			Name = name;
			this.ParentDevice = ParentDevice;
			// Drops the default initial capacity so an empty pen holds no spare slots.
			Ust.TrimToSize();
			Trend.TrimToSize();
		}
	}

	/// <summary>
	/// Класс переменных дискретного события
	/// </summary>
	public class Event_Class
	{
		/// <summary>
		/// IDtoWeb
		/// </summary>
		internal long iW = -1;
		/// <summary>
		/// IDtoReg
		/// </summary>
		internal long iR = -1;
		/// <summary>
		/// IDtoRef
		/// </summary>
		internal long iS = -1;
		/// <summary>
		/// IndexDB
		/// </summary>
		internal long iD = -1;

		/// <summary>
		/// Имя события.
		/// </summary>
		public string Name = "";

		/// <summary>
		/// Родительское устройство.
		/// </summary>
		public Device_Variables ParentDevice;

		/// <summary>
		/// Same parallel buffer layout as in Pen_Class; null until assigned.
		/// </summary>
		internal string[] arD;
		internal long[] ar_iW;
		internal System.DateTime[] arDT1, arDT2;
		/// <summary>
		/// Конструктор.
		/// </summary>
		/// <param name="ParentDevice">Родительское устройство.</param>
		/// <param name="name">Имя события.</param>
		public Event_Class(Device_Variables ParentDevice, string name)
		{
			// Not added to ParentDevice.Event here; AddEvent does that.
			this.Name = name;
			this.ParentDevice = ParentDevice;
		}
	}

	/// <summary>
	/// Класс переменных устройства
	/// </summary>
	public class Device_Variables
	{
		/// <summary>
		/// Имя устройства.
		/// </summary>
		public string Name = "";

		/// <summary>
		/// Массив наклонных событий с типом - Relay_Class.
		/// </summary>
		public ArrayList Relay = new ArrayList();

		/// <summary>
		/// Метод получения класса наклонного события.
		/// </summary>
		/// <param name="name">Имя события</param>
		/// <returns>Класс переменных наклонного события.</returns>
		public Relay_Class AddRelay(string name)
		{
			// Add returns the new element's index, so the cast reads back the object just created;
			// the lock keeps concurrent adders from interleaving. Unlike the other Add methods,
			// this list is not trimmed after adding.
			lock(Relay.SyncRoot) {return((Relay_Class)Relay[Relay.Add(new Relay_Class(this, name))]);}
		}

		/// <summary>
		/// Максимальное количество пер.
		/// </summary>
		[NonSerialized]
		public int MaxPenCount = 42;

		/// <summary>
		/// Массив пер с типом - Pen_Class.
		/// </summary>
		public ArrayList Pen = new ArrayList();

		/// <summary>
		/// Метод получения класса пера.
		/// </summary>
		/// <param name="Name">Имя пера</param>
		/// <returns>Класс переменных пера.</returns>
		public Pen_Class AddPen(string Name)
		{
			int ind;

			lock(Pen.SyncRoot)
			{
				// MaxPenCount (42) is not enforced by this method.
				ind = Pen.Add(new Pen_Class(this, Name)); 
				Pen.TrimToSize();
			}
			// The read happens after the lock is released; a concurrent removal or insert on Pen
			// could shift the index so this returns a different pen or throws. Compare AddUst,
			// which reads inside the lock.
			return((Pen_Class)Pen[ind]);
		}

		/// <summary>
		/// Mаксимальное количество дискретных событий.
		/// </summary>
		[NonSerialized]
		public int MaxEventCount = 31;

		/// <summary>
		/// Массив дискретных событий с типом - Event_Class.
		/// </summary>
		public ArrayList Event = new ArrayList();

		/// <summary>
		/// Метод получения класса дискретного события.
		/// </summary>
		/// <param name="Name">Имя дискреного события</param>
		/// <returns>Класс переменных дискретного события.</returns>
		public Event_Class AddEvent(string Name)
		{
			int ind;

			lock(Event.SyncRoot)
			{
				// MaxEventCount (31) is not enforced by this method.
				ind = Event.Add(new Event_Class(this, Name));
				Event.TrimToSize();
			}
			// Read outside the lock, like AddPen: the index from Add is only guaranteed to point
			// at the new event while the lock is held.
			return((Event_Class)Event[ind]);
		}

		/// <summary>
		/// Делать ли копию данных.
		/// 0 - нет
		/// 1 - ByteArray
		/// </summary>
		public byte CopyValue = 0;

		/// <summary>
		/// Конструктор.
		/// </summary>
		/// <param name="Name">Имя устройства.</param>
		public Device_Variables(string Name)
		{
			this.Name = Name;
			// Empty lists trimmed to capacity zero; the first Add will allocate.
			Relay.TrimToSize();
			Pen.TrimToSize();
			Event.TrimToSize();
		}
	}
}
